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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TextBoxCodPais = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBoxCodReg = New System.Windows.Forms.TextBox
        Me.TextBoxNomeEmpresa = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBoxEAN = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBoxLOTE = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TextBoxDesc = New System.Windows.Forms.TextBox
        Me.TextBoxNumEncomenda = New System.Windows.Forms.TextBox
        Me.TextBoxDataFabrico = New System.Windows.Forms.TextBox
        Me.TextBoxQtdPorCx = New System.Windows.Forms.TextBox
        Me.TextBoxRef = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.ButtonPrint = New System.Windows.Forms.Button
        Me.TextBoxQtdPaletes = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxTotalEtiq = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBoxQtdCx = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox1Palete = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.ButtonLimpa = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label15 = New System.Windows.Forms.Label
        Me.LabelNomeLicença = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBoxCodPais
        '
        Me.TextBoxCodPais.Location = New System.Drawing.Point(94, 46)
        Me.TextBoxCodPais.Name = "TextBoxCodPais"
        Me.TextBoxCodPais.Size = New System.Drawing.Size(56, 20)
        Me.TextBoxCodPais.TabIndex = 0
        Me.TextBoxCodPais.Text = "560"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(31, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Cód. País:"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.TextBoxCodReg)
        Me.GroupBox1.Controls.Add(Me.TextBoxNomeEmpresa)
        Me.GroupBox1.Controls.Add(Me.TextBoxCodPais)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 94)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(545, 104)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dados Codipor"
        '
        'TextBoxCodReg
        '
        Me.TextBoxCodReg.Location = New System.Drawing.Point(94, 72)
        Me.TextBoxCodReg.Name = "TextBoxCodReg"
        Me.TextBoxCodReg.Size = New System.Drawing.Size(57, 20)
        Me.TextBoxCodReg.TabIndex = 0
        Me.TextBoxCodReg.Text = "9618"
        '
        'TextBoxNomeEmpresa
        '
        Me.TextBoxNomeEmpresa.Location = New System.Drawing.Point(94, 20)
        Me.TextBoxNomeEmpresa.Name = "TextBoxNomeEmpresa"
        Me.TextBoxNomeEmpresa.Size = New System.Drawing.Size(442, 20)
        Me.TextBoxNomeEmpresa.TabIndex = 0
        Me.TextBoxNomeEmpresa.Text = "Empresa Exemplo, Lda"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 23)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Nome Empresa:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(19, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Reg.Codipor:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Nº EAN:"
        '
        'TextBoxEAN
        '
        Me.TextBoxEAN.Location = New System.Drawing.Point(69, 45)
        Me.TextBoxEAN.Name = "TextBoxEAN"
        Me.TextBoxEAN.Size = New System.Drawing.Size(139, 20)
        Me.TextBoxEAN.TabIndex = 0
        Me.TextBoxEAN.Text = "158609618452427"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 100)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 13)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "LOTE:"
        '
        'TextBoxLOTE
        '
        Me.TextBoxLOTE.Location = New System.Drawing.Point(69, 97)
        Me.TextBoxLOTE.Name = "TextBoxLOTE"
        Me.TextBoxLOTE.Size = New System.Drawing.Size(139, 20)
        Me.TextBoxLOTE.TabIndex = 0
        Me.TextBoxLOTE.Text = "105/08"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.TextBoxDesc)
        Me.GroupBox2.Controls.Add(Me.TextBoxNumEncomenda)
        Me.GroupBox2.Controls.Add(Me.TextBoxDataFabrico)
        Me.GroupBox2.Controls.Add(Me.TextBoxQtdPorCx)
        Me.GroupBox2.Controls.Add(Me.TextBoxLOTE)
        Me.GroupBox2.Controls.Add(Me.TextBoxRef)
        Me.GroupBox2.Controls.Add(Me.TextBoxEAN)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 204)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(545, 127)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Dados Artigo"
        '
        'TextBoxDesc
        '
        Me.TextBoxDesc.Location = New System.Drawing.Point(69, 19)
        Me.TextBoxDesc.Name = "TextBoxDesc"
        Me.TextBoxDesc.Size = New System.Drawing.Size(467, 20)
        Me.TextBoxDesc.TabIndex = 0
        Me.TextBoxDesc.Text = "45x24 mm - Classe 2"
        '
        'TextBoxNumEncomenda
        '
        Me.TextBoxNumEncomenda.Location = New System.Drawing.Point(414, 97)
        Me.TextBoxNumEncomenda.Name = "TextBoxNumEncomenda"
        Me.TextBoxNumEncomenda.Size = New System.Drawing.Size(122, 20)
        Me.TextBoxNumEncomenda.TabIndex = 0
        Me.TextBoxNumEncomenda.Text = "2080874"
        Me.TextBoxNumEncomenda.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDataFabrico
        '
        Me.TextBoxDataFabrico.Location = New System.Drawing.Point(414, 71)
        Me.TextBoxDataFabrico.Name = "TextBoxDataFabrico"
        Me.TextBoxDataFabrico.Size = New System.Drawing.Size(122, 20)
        Me.TextBoxDataFabrico.TabIndex = 0
        Me.TextBoxDataFabrico.Text = "05/2008"
        Me.TextBoxDataFabrico.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxQtdPorCx
        '
        Me.TextBoxQtdPorCx.Location = New System.Drawing.Point(414, 45)
        Me.TextBoxQtdPorCx.Name = "TextBoxQtdPorCx"
        Me.TextBoxQtdPorCx.Size = New System.Drawing.Size(122, 20)
        Me.TextBoxQtdPorCx.TabIndex = 0
        Me.TextBoxQtdPorCx.Text = "5000"
        Me.TextBoxQtdPorCx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxRef
        '
        Me.TextBoxRef.Location = New System.Drawing.Point(69, 71)
        Me.TextBoxRef.Name = "TextBoxRef"
        Me.TextBoxRef.Size = New System.Drawing.Size(139, 20)
        Me.TextBoxRef.TabIndex = 0
        Me.TextBoxRef.Text = "0500000133"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 74)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 13)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Refª:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(315, 100)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(82, 13)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Nº Encomenda:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(315, 74)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(89, 13)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Data Fabricação:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Descrição:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(315, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(71, 13)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Qt. por Caixa:"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Controls.Add(Me.ButtonPrint)
        Me.GroupBox3.Controls.Add(Me.TextBoxQtdPaletes)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.TextBoxTotalEtiq)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.TextBoxQtdCx)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.TextBox1Palete)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 340)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(545, 105)
        Me.GroupBox3.TabIndex = 15
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Paletes"
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button1.Location = New System.Drawing.Point(404, 19)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(62, 46)
        Me.Button1.TabIndex = 5
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button1, "Actualiza Dados na Etiqueta")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ButtonPrint
        '
        Me.ButtonPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonPrint.BackgroundImage = CType(resources.GetObject("ButtonPrint.BackgroundImage"), System.Drawing.Image)
        Me.ButtonPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonPrint.Enabled = False
        Me.ButtonPrint.Location = New System.Drawing.Point(474, 19)
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.Size = New System.Drawing.Size(62, 46)
        Me.ButtonPrint.TabIndex = 4
        Me.ButtonPrint.Text = "Imprimir"
        Me.ButtonPrint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.ButtonPrint, "Imprime Etiquetas")
        Me.ButtonPrint.UseVisualStyleBackColor = True
        '
        'TextBoxQtdPaletes
        '
        Me.TextBoxQtdPaletes.Enabled = False
        Me.TextBoxQtdPaletes.Location = New System.Drawing.Point(103, 70)
        Me.TextBoxQtdPaletes.Name = "TextBoxQtdPaletes"
        Me.TextBoxQtdPaletes.Size = New System.Drawing.Size(46, 20)
        Me.TextBoxQtdPaletes.TabIndex = 0
        Me.TextBoxQtdPaletes.Text = "1"
        Me.TextBoxQtdPaletes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Qtd Paletes:"
        '
        'TextBoxTotalEtiq
        '
        Me.TextBoxTotalEtiq.Enabled = False
        Me.TextBoxTotalEtiq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTotalEtiq.Location = New System.Drawing.Point(474, 70)
        Me.TextBoxTotalEtiq.Name = "TextBoxTotalEtiq"
        Me.TextBoxTotalEtiq.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxTotalEtiq.TabIndex = 0
        Me.TextBoxTotalEtiq.Text = "0"
        Me.TextBoxTotalEtiq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(393, 73)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(81, 13)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "Total Etiquetas:"
        '
        'TextBoxQtdCx
        '
        Me.TextBoxQtdCx.Location = New System.Drawing.Point(103, 44)
        Me.TextBoxQtdCx.Name = "TextBoxQtdCx"
        Me.TextBoxQtdCx.Size = New System.Drawing.Size(46, 20)
        Me.TextBoxQtdCx.TabIndex = 0
        Me.TextBoxQtdCx.Text = "1"
        Me.TextBoxQtdCx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 47)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(91, 13)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "Qt. Caixas Palete:"
        '
        'TextBox1Palete
        '
        Me.TextBox1Palete.Location = New System.Drawing.Point(80, 19)
        Me.TextBox1Palete.Name = "TextBox1Palete"
        Me.TextBox1Palete.Size = New System.Drawing.Size(128, 20)
        Me.TextBox1Palete.TabIndex = 0
        Me.TextBox1Palete.Text = "20"
        Me.TextBox1Palete.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox1Palete, "Numero do 1º SSCC " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "da série de Etiquetas " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "que desejamos imprimir.")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Nº 1ª Palete:"
        '
        'Button5
        '
        Me.Button5.BackgroundImage = CType(resources.GetObject("Button5.BackgroundImage"), System.Drawing.Image)
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button5.Location = New System.Drawing.Point(562, 359)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(65, 64)
        Me.Button5.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.Button5, "Encerra Programa")
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ButtonLimpa
        '
        Me.ButtonLimpa.BackgroundImage = CType(resources.GetObject("ButtonLimpa.BackgroundImage"), System.Drawing.Image)
        Me.ButtonLimpa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonLimpa.Location = New System.Drawing.Point(563, 223)
        Me.ButtonLimpa.Name = "ButtonLimpa"
        Me.ButtonLimpa.Size = New System.Drawing.Size(65, 64)
        Me.ButtonLimpa.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.ButtonLimpa, "Limpa Valores")
        Me.ButtonLimpa.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(12, 9)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(83, 18)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = "Licenciado a :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelNomeLicença
        '
        Me.LabelNomeLicença.BackColor = System.Drawing.Color.Transparent
        Me.LabelNomeLicença.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNomeLicença.ForeColor = System.Drawing.Color.White
        Me.LabelNomeLicença.Location = New System.Drawing.Point(12, 27)
        Me.LabelNomeLicença.Name = "LabelNomeLicença"
        Me.LabelNomeLicença.Size = New System.Drawing.Size(404, 24)
        Me.LabelNomeLicença.TabIndex = 18
        Me.LabelNomeLicença.Text = "Demonstrativo"
        Me.LabelNomeLicença.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2
        '
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Location = New System.Drawing.Point(563, 114)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(65, 64)
        Me.Button2.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.Button2, "Inserir Licença")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(639, 455)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.LabelNomeLicença)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.ButtonLimpa)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Software Impressão Etiquetas EAN-UCC 128"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TextBoxCodPais As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxCodReg As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxEAN As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNomeEmpresa As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxLOTE As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxDesc As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRef As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNumEncomenda As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDataFabrico As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxQtdPorCx As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxQtdPaletes As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1Palete As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonPrint As System.Windows.Forms.Button
    Friend WithEvents TextBoxTotalEtiq As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBoxQtdCx As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ButtonLimpa As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents LabelNomeLicença As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button

End Class
