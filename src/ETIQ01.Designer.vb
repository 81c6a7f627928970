<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ETIQ01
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ETIQ01))
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelDataFabrico = New System.Windows.Forms.Label()
        Me.LabelLOTE = New System.Windows.Forms.Label()
        Me.LabelQtdPorCaixa = New System.Windows.Forms.Label()
        Me.LabelDesc = New System.Windows.Forms.Label()
        Me.LabelRFa = New System.Windows.Forms.Label()
        Me.LabelEncomenda = New System.Windows.Forms.Label()
        Me.LabelEAN = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelSSCC = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LabelDemonstrativo = New System.Windows.Forms.Label()
        Me.LabelNomeEmpresa = New System.Windows.Forms.Label()
        Me.BarcodeProfessional1 = New Neodynamic.WinControls.BarcodeProfessional.BarcodeProfessional()
        Me.BarcodeProfessional2 = New Neodynamic.WinControls.BarcodeProfessional.BarcodeProfessional()
        Me.BarcodeProfessional3 = New Neodynamic.WinControls.BarcodeProfessional.BarcodeProfessional()
        Me.BarcodeProfessional4 = New Neodynamic.WinControls.BarcodeProfessional.BarcodeProfessional()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 18.93004!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 81.06996!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 426.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(594, 784)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 360)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(588, 421)
        Me.Panel1.TabIndex = 1
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.BarcodeProfessional1, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.BarcodeProfessional2, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.BarcodeProfessional3, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.BarcodeProfessional4, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(30, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 4
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 187.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(520, 415)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.LabelDataFabrico)
        Me.Panel2.Controls.Add(Me.LabelLOTE)
        Me.Panel2.Controls.Add(Me.LabelQtdPorCaixa)
        Me.Panel2.Controls.Add(Me.LabelDesc)
        Me.Panel2.Controls.Add(Me.LabelRFa)
        Me.Panel2.Controls.Add(Me.LabelEncomenda)
        Me.Panel2.Controls.Add(Me.LabelEAN)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.LabelSSCC)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 70)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(588, 284)
        Me.Panel2.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(10, 196)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 18)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "LOTE:"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(10, 176)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 18)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Qtd. por Caixa:"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(10, 156)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 18)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Data Fabricação:"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 111)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 18)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Descrição Artigo:"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 91)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 18)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Rf. da Rolha:"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 18)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Nº Encomenda:"
        '
        'LabelDataFabrico
        '
        Me.LabelDataFabrico.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDataFabrico.Location = New System.Drawing.Point(156, 156)
        Me.LabelDataFabrico.Name = "LabelDataFabrico"
        Me.LabelDataFabrico.Size = New System.Drawing.Size(375, 18)
        Me.LabelDataFabrico.TabIndex = 0
        Me.LabelDataFabrico.Text = "Nº EAN:"
        '
        'LabelLOTE
        '
        Me.LabelLOTE.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLOTE.Location = New System.Drawing.Point(156, 196)
        Me.LabelLOTE.Name = "LabelLOTE"
        Me.LabelLOTE.Size = New System.Drawing.Size(375, 18)
        Me.LabelLOTE.TabIndex = 0
        Me.LabelLOTE.Text = "Nº EAN:"
        '
        'LabelQtdPorCaixa
        '
        Me.LabelQtdPorCaixa.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelQtdPorCaixa.Location = New System.Drawing.Point(156, 176)
        Me.LabelQtdPorCaixa.Name = "LabelQtdPorCaixa"
        Me.LabelQtdPorCaixa.Size = New System.Drawing.Size(375, 18)
        Me.LabelQtdPorCaixa.TabIndex = 0
        Me.LabelQtdPorCaixa.Text = "Nº EAN:"
        '
        'LabelDesc
        '
        Me.LabelDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDesc.Location = New System.Drawing.Point(156, 111)
        Me.LabelDesc.Name = "LabelDesc"
        Me.LabelDesc.Size = New System.Drawing.Size(375, 37)
        Me.LabelDesc.TabIndex = 0
        Me.LabelDesc.Text = "Nº EAN:"
        '
        'LabelRFa
        '
        Me.LabelRFa.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRFa.Location = New System.Drawing.Point(156, 91)
        Me.LabelRFa.Name = "LabelRFa"
        Me.LabelRFa.Size = New System.Drawing.Size(375, 18)
        Me.LabelRFa.TabIndex = 0
        Me.LabelRFa.Text = "Nº EAN:"
        '
        'LabelEncomenda
        '
        Me.LabelEncomenda.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEncomenda.Location = New System.Drawing.Point(156, 70)
        Me.LabelEncomenda.Name = "LabelEncomenda"
        Me.LabelEncomenda.Size = New System.Drawing.Size(375, 18)
        Me.LabelEncomenda.TabIndex = 0
        Me.LabelEncomenda.Text = "Nº EAN:"
        '
        'LabelEAN
        '
        Me.LabelEAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEAN.Location = New System.Drawing.Point(156, 50)
        Me.LabelEAN.Name = "LabelEAN"
        Me.LabelEAN.Size = New System.Drawing.Size(375, 18)
        Me.LabelEAN.TabIndex = 0
        Me.LabelEAN.Text = "Nº EAN:"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 18)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Nº EAN:"
        '
        'LabelSSCC
        '
        Me.LabelSSCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSSCC.Location = New System.Drawing.Point(155, 10)
        Me.LabelSSCC.Name = "LabelSSCC"
        Me.LabelSSCC.Size = New System.Drawing.Size(395, 23)
        Me.LabelSSCC.TabIndex = 0
        Me.LabelSSCC.Text = "SSCC:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "SSCC:"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.LabelDemonstrativo)
        Me.Panel3.Controls.Add(Me.LabelNomeEmpresa)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(588, 61)
        Me.Panel3.TabIndex = 3
        '
        'LabelDemonstrativo
        '
        Me.LabelDemonstrativo.BackColor = System.Drawing.Color.Transparent
        Me.LabelDemonstrativo.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDemonstrativo.Location = New System.Drawing.Point(27, -2)
        Me.LabelDemonstrativo.Name = "LabelDemonstrativo"
        Me.LabelDemonstrativo.Size = New System.Drawing.Size(523, 80)
        Me.LabelDemonstrativo.TabIndex = 1
        Me.LabelDemonstrativo.Text = "Demonstrativo"
        Me.LabelDemonstrativo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelNomeEmpresa
        '
        Me.LabelNomeEmpresa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelNomeEmpresa.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNomeEmpresa.Location = New System.Drawing.Point(0, 0)
        Me.LabelNomeEmpresa.Name = "LabelNomeEmpresa"
        Me.LabelNomeEmpresa.Size = New System.Drawing.Size(588, 61)
        Me.LabelNomeEmpresa.TabIndex = 0
        Me.LabelNomeEmpresa.Text = "Label1"
        Me.LabelNomeEmpresa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BarcodeProfessional1
        '
        Me.BarcodeProfessional1.AutoSize = False
        Me.BarcodeProfessional1.BackColor = System.Drawing.Color.White
        Me.BarcodeProfessional1.BarcodePadding = New Neodynamic.WinControls.BarcodeProfessional.Margin(0.0R, 0.0R, 0.0R, 0.0R)
        Me.BarcodeProfessional1.BarHeight = 0.5R
        Me.BarcodeProfessional1.BarRatio = 2.0R
        Me.BarcodeProfessional1.BarWidth = 0.010416666666666666R
        Me.BarcodeProfessional1.BarWidthAdjustment = 0.0R
        Me.BarcodeProfessional1.BorderColor = System.Drawing.Color.White
        Me.BarcodeProfessional1.BorderStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.BarcodeProfessional1.BorderWidth = 0.0R
        Me.BarcodeProfessional1.Code = "1234567890"
        Me.BarcodeProfessional1.GuardBarHeight = 0.25R
        Me.BarcodeProfessional1.IsbnSupplementCode = "0"
        Me.BarcodeProfessional1.Location = New System.Drawing.Point(3, 230)
        Me.BarcodeProfessional1.Name = "BarcodeProfessional1"
        Me.BarcodeProfessional1.Pdf417AspectRatio = 0.0R
        Me.BarcodeProfessional1.PlanetHeightShortBar = 0.1R
        Me.BarcodeProfessional1.PlanetHeightTallBar = 0.2R
        Me.BarcodeProfessional1.PostnetHeightShortBar = 0.1R
        Me.BarcodeProfessional1.PostnetHeightTallBar = 0.2R
        Me.BarcodeProfessional1.QuietZoneWidth = 0.1R
        Me.BarcodeProfessional1.Size = New System.Drawing.Size(514, 96)
        Me.BarcodeProfessional1.Symbology = CType(85, Neodynamic.WinControls.BarcodeProfessional.Symbology)
        Me.BarcodeProfessional1.TabIndex = 1
        Me.BarcodeProfessional1.Text = "BarcodeProfessional1"
        Me.BarcodeProfessional1.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarcodeProfessional1.TextForeColor = System.Drawing.Color.Black
        Me.BarcodeProfessional1.TiffCompression = CType(1, Neodynamic.WinControls.BarcodeProfessional.TiffCompression)
        '
        'BarcodeProfessional2
        '
        Me.BarcodeProfessional2.AutoSize = False
        Me.BarcodeProfessional2.BackColor = System.Drawing.Color.White
        Me.BarcodeProfessional2.BarcodePadding = New Neodynamic.WinControls.BarcodeProfessional.Margin(0.0R, 0.0R, 0.0R, 0.0R)
        Me.BarcodeProfessional2.BarHeight = 0.5R
        Me.BarcodeProfessional2.BarRatio = 2.0R
        Me.BarcodeProfessional2.BarWidth = 0.010416666666666666R
        Me.BarcodeProfessional2.BarWidthAdjustment = 0.0R
        Me.BarcodeProfessional2.BorderColor = System.Drawing.Color.White
        Me.BarcodeProfessional2.BorderStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.BarcodeProfessional2.BorderWidth = 0.0R
        Me.BarcodeProfessional2.Code = "1234567890"
        Me.BarcodeProfessional2.GuardBarHeight = 0.25R
        Me.BarcodeProfessional2.IsbnSupplementCode = "0"
        Me.BarcodeProfessional2.Location = New System.Drawing.Point(3, 154)
        Me.BarcodeProfessional2.Name = "BarcodeProfessional2"
        Me.BarcodeProfessional2.Pdf417AspectRatio = 0.0R
        Me.BarcodeProfessional2.PlanetHeightShortBar = 0.1R
        Me.BarcodeProfessional2.PlanetHeightTallBar = 0.2R
        Me.BarcodeProfessional2.PostnetHeightShortBar = 0.1R
        Me.BarcodeProfessional2.PostnetHeightTallBar = 0.2R
        Me.BarcodeProfessional2.QuietZoneWidth = 0.1R
        Me.BarcodeProfessional2.Size = New System.Drawing.Size(514, 70)
        Me.BarcodeProfessional2.Symbology = CType(85, Neodynamic.WinControls.BarcodeProfessional.Symbology)
        Me.BarcodeProfessional2.TabIndex = 1
        Me.BarcodeProfessional2.Text = "BarcodeProfessional1"
        Me.BarcodeProfessional2.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarcodeProfessional2.TextForeColor = System.Drawing.Color.Black
        Me.BarcodeProfessional2.TiffCompression = CType(1, Neodynamic.WinControls.BarcodeProfessional.TiffCompression)
        '
        'BarcodeProfessional3
        '
        Me.BarcodeProfessional3.AutoSize = False
        Me.BarcodeProfessional3.BackColor = System.Drawing.Color.White
        Me.BarcodeProfessional3.BarcodePadding = New Neodynamic.WinControls.BarcodeProfessional.Margin(0.0R, 0.0R, 0.0R, 0.0R)
        Me.BarcodeProfessional3.BarHeight = 0.5R
        Me.BarcodeProfessional3.BarRatio = 2.0R
        Me.BarcodeProfessional3.BarWidth = 0.010416666666666666R
        Me.BarcodeProfessional3.BarWidthAdjustment = 0.0R
        Me.BarcodeProfessional3.BorderColor = System.Drawing.Color.White
        Me.BarcodeProfessional3.BorderStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.BarcodeProfessional3.BorderWidth = 0.0R
        Me.BarcodeProfessional3.Code = "1234567890"
        Me.BarcodeProfessional3.GuardBarHeight = 0.25R
        Me.BarcodeProfessional3.IsbnSupplementCode = "0"
        Me.BarcodeProfessional3.Location = New System.Drawing.Point(3, 78)
        Me.BarcodeProfessional3.Name = "BarcodeProfessional3"
        Me.BarcodeProfessional3.Pdf417AspectRatio = 0.0R
        Me.BarcodeProfessional3.PlanetHeightShortBar = 0.1R
        Me.BarcodeProfessional3.PlanetHeightTallBar = 0.2R
        Me.BarcodeProfessional3.PostnetHeightShortBar = 0.1R
        Me.BarcodeProfessional3.PostnetHeightTallBar = 0.2R
        Me.BarcodeProfessional3.QuietZoneWidth = 0.1R
        Me.BarcodeProfessional3.Size = New System.Drawing.Size(514, 70)
        Me.BarcodeProfessional3.Symbology = CType(85, Neodynamic.WinControls.BarcodeProfessional.Symbology)
        Me.BarcodeProfessional3.TabIndex = 1
        Me.BarcodeProfessional3.Text = "BarcodeProfessional1"
        Me.BarcodeProfessional3.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarcodeProfessional3.TextForeColor = System.Drawing.Color.Black
        Me.BarcodeProfessional3.TiffCompression = CType(1, Neodynamic.WinControls.BarcodeProfessional.TiffCompression)
        '
        'BarcodeProfessional4
        '
        Me.BarcodeProfessional4.AutoSize = False
        Me.BarcodeProfessional4.BackColor = System.Drawing.Color.White
        Me.BarcodeProfessional4.BarcodePadding = New Neodynamic.WinControls.BarcodeProfessional.Margin(0.0R, 0.0R, 0.0R, 0.0R)
        Me.BarcodeProfessional4.BarHeight = 0.5R
        Me.BarcodeProfessional4.BarRatio = 2.0R
        Me.BarcodeProfessional4.BarWidth = 0.010416666666666666R
        Me.BarcodeProfessional4.BarWidthAdjustment = 0.0R
        Me.BarcodeProfessional4.BorderColor = System.Drawing.Color.White
        Me.BarcodeProfessional4.BorderStyle = System.Windows.Forms.Border3DStyle.Adjust
        Me.BarcodeProfessional4.BorderWidth = 0.0R
        Me.BarcodeProfessional4.Code = "1234567890"
        Me.BarcodeProfessional4.GuardBarHeight = 0.25R
        Me.BarcodeProfessional4.IsbnSupplementCode = "0"
        Me.BarcodeProfessional4.Location = New System.Drawing.Point(3, 3)
        Me.BarcodeProfessional4.Name = "BarcodeProfessional4"
        Me.BarcodeProfessional4.Pdf417AspectRatio = 0.0R
        Me.BarcodeProfessional4.PlanetHeightShortBar = 0.1R
        Me.BarcodeProfessional4.PlanetHeightTallBar = 0.2R
        Me.BarcodeProfessional4.PostnetHeightShortBar = 0.1R
        Me.BarcodeProfessional4.PostnetHeightTallBar = 0.2R
        Me.BarcodeProfessional4.QuietZoneWidth = 0.1R
        Me.BarcodeProfessional4.Size = New System.Drawing.Size(514, 69)
        Me.BarcodeProfessional4.Symbology = CType(85, Neodynamic.WinControls.BarcodeProfessional.Symbology)
        Me.BarcodeProfessional4.TabIndex = 1
        Me.BarcodeProfessional4.Text = "BarcodeProfessional1"
        Me.BarcodeProfessional4.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarcodeProfessional4.TextForeColor = System.Drawing.Color.Black
        Me.BarcodeProfessional4.TiffCompression = CType(1, Neodynamic.WinControls.BarcodeProfessional.TiffCompression)
        '
        'ETIQ01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(594, 784)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(602, 811)
        Me.MinimumSize = New System.Drawing.Size(602, 811)
        Me.Name = "ETIQ01"
        Me.Text = "Etiqueta 154x208"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LabelNomeEmpresa As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelDataFabrico As System.Windows.Forms.Label
    Friend WithEvents LabelLOTE As System.Windows.Forms.Label
    Friend WithEvents LabelQtdPorCaixa As System.Windows.Forms.Label
    Friend WithEvents LabelDesc As System.Windows.Forms.Label
    Friend WithEvents LabelRFa As System.Windows.Forms.Label
    Friend WithEvents LabelEncomenda As System.Windows.Forms.Label
    Friend WithEvents LabelEAN As System.Windows.Forms.Label
    Friend WithEvents LabelSSCC As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelDemonstrativo As System.Windows.Forms.Label
    Friend WithEvents BarcodeProfessional1 As Neodynamic.WinControls.BarcodeProfessional.BarcodeProfessional
    Friend WithEvents BarcodeProfessional2 As Neodynamic.WinControls.BarcodeProfessional.BarcodeProfessional
    Friend WithEvents BarcodeProfessional3 As Neodynamic.WinControls.BarcodeProfessional.BarcodeProfessional
    Friend WithEvents BarcodeProfessional4 As Neodynamic.WinControls.BarcodeProfessional.BarcodeProfessional
End Class
