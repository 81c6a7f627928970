' Fills in and prints logistics pallet labels shown on the ETIQ01 form, and keeps licence and
' label data as values in the current user's registry. The user types label fields and clicks
' Button1. NovaEti clears the label, CalculaSSCC builds the padded serial into the shared sscc
' field, and CarregaValoresEti copies the fields and that serial into the label texts and four
' barcodes. Only then is ButtonPrint enabled. Any change to the quantity boxes or a reset disables
' it again. On load, the stored company name and key decide the Licenciado flag, which controls
' whether the demonstration marking stays on the label.
Imports Neodynamic.WinControls.BarcodeProfessional
Public Class Form1
    ''' <summary>
    ''' Holds the result of CalculaSSCC: the country and registration codes followed by the 11-digit
    ''' zero-padded pallet number. CarregaValoresEti reads it, so it is stale until CalculaSSCC runs
    ''' again.
    ''' </summary>
    Dim sscc As String
    ''' <summary>
    ''' Set only in Form1_Load from the licence check. NovaEti reads it to decide whether to hide
    ''' the demonstration label.
    ''' </summary>
    Public Licenciado As Boolean

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ETIQ01.Visible = True
        ETIQ01.BringToFront()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub ButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click
        ETIQ01.Visible = True
        ETIQ01.BringToFront()
        ETIQ01.Focus()
        ' The label form is made visible and focused before printing because its own PrintForm1
        ' component prints that form's contents.
        ETIQ01.PrintForm1.Print()


    End Sub

    Private Sub TextBoxQtdPaletes_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxQtdPaletes.TextChanged, TextBoxQtdCx.TextChanged
        Try
            ' The total is boxes times pallets, so 4 and 3 give 12. If either text is empty or not
            ' a number, CInt throws and the total shows 0.
            TextBoxTotalEtiq.Text = CInt(TextBoxQtdCx.Text) * CInt(TextBoxQtdPaletes.Text)
        Catch ex As Exception
            TextBoxTotalEtiq.Text = 0
        End Try
        ' Any edit to these quantities invalidates the prepared label, so Button1 must be clicked
        ' again before printing.
        ButtonPrint.Enabled = False
    End Sub

    Private Sub TextBoxQtdPorCx_MouseClick(ByVal sender As Object, _
                ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBoxQtdPorCx.MouseClick
        ' Clicking the box empties it so a new per-box quantity can be typed without deleting the
        ' old one first.
        TextBoxQtdPorCx.Text = ""
    End Sub

    Private Sub limpavalores()
        ' The company name, reference, country and registration code boxes are not reset here, so
        ' they carry over to the next label.
        TextBox1Palete.Text = 0
        TextBoxDataFabrico.Text = ""
        TextBoxDesc.Text = ""
        TextBoxEAN.Text = 0
        TextBoxLOTE.Text = ""
        TextBoxNumEncomenda.Text = ""
        ' These two fields rerun the total calculation only when their text changes, so printing is
        ' turned off here as well.
        TextBoxQtdCx.Text = 1
        TextBoxQtdPaletes.Text = 1
        TextBoxQtdPorCx.Text = 0
        ButtonPrint.Enabled = False
    End Sub

    Private Sub NovaEti()
        ' codigo para apagar a etiqueta 
        ETIQ01.Visible = True
        ETIQ01.LabelDataFabrico.Text = ""
        ETIQ01.LabelDesc.Text = ""
        ETIQ01.LabelEAN.Text = ""
        ETIQ01.LabelEncomenda.Text = ""
        ETIQ01.LabelLOTE.Text = ""
        ETIQ01.LabelNomeEmpresa.Text = ""
        ETIQ01.LabelQtdPorCaixa.Text = ""
        ETIQ01.LabelRFa.Text = ""
        ETIQ01.LabelSSCC.Text = ""
        If Licenciado Then

            ' The demonstration label is only ever hidden here, never shown again, so it stays
            ' hidden once the application is licensed.
            ETIQ01.LabelDemonstrativo.Visible = False


        End If

    End Sub

    Private Sub CarregaValoresEti()

        ETIQ01.LabelDataFabrico.Text = TextBoxDataFabrico.Text
        ETIQ01.LabelDesc.Text = TextBoxDesc.Text
        ETIQ01.LabelEAN.Text = TextBoxEAN.Text
        ETIQ01.LabelEncomenda.Text = TextBoxNumEncomenda.Text
        ETIQ01.LabelLOTE.Text = TextBoxLOTE.Text
        ETIQ01.LabelNomeEmpresa.Text = TextBoxNomeEmpresa.Text
        ETIQ01.LabelQtdPorCaixa.Text = TextBoxQtdPorCx.Text
        ETIQ01.LabelRFa.Text = TextBoxRef.Text
        ETIQ01.LabelSSCC.Text = sscc
        ' Each barcode code is a fixed leading character and numeric prefix followed by the field
        ' text, with more prefixed segments appended. The text boxes are not checked, so empty
        ' fields give codes with just the prefixes.
        ETIQ01.BarcodeProfessional1.Code = "Ê" & "00" & sscc
        ETIQ01.BarcodeProfessional2.Code = "Ê" & "10" & TextBoxLOTE.Text & "Ë" & "241" & TextBoxRef.Text
        ETIQ01.BarcodeProfessional3.Code = "Ë" & "400" & TextBoxNumEncomenda.Text & "Ë" & "241" & TextBoxRef.Text
        ' The line continuation joins the date segment to this same code, which ends up with three
        ' prefixed segments: EAN, box quantity and manufacturing date.
        ETIQ01.BarcodeProfessional4.Code = "Ê" & "02" & TextBoxEAN.Text & "Ê" & "37" & TextBoxQtdCx.Text & "Ê" & _
                                           "11" & TextBoxDataFabrico.Text


    End Sub

    Private Sub CalculaSSCC(ByVal idSSCC As Long)
        '
        sscc = idSSCC
        Dim LenCode, CodZeros, A As Integer
        '
        LenCode = Len(sscc)
        ' For 42, LenCode is 2 and CodZeros is 9, giving "00000000042". A number longer than 11
        ' digits makes CodZeros negative, so the loop does not run and the text is not truncated.
        CodZeros = 11 - LenCode

        ' coloca os zeros falta 
        For A = 1 To CodZeros
            sscc = 0 & sscc
        Next
        ' With country code 560 and registration code 1234, pallet 42 becomes
        ' "560123400000000042". The two prefix boxes are taken as typed, so the total length
        ' depends on them.
        sscc = TextBoxCodPais.Text & TextBoxCodReg.Text & sscc


    End Sub

    Private Sub ButtonLimpa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLimpa.Click

        limpavalores()


    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        NovaEti()
        ' The text is converted to Long on the way in: empty or non-numeric text is refused with a
        ' message, and the emptied label cannot be printed.
        ' CalculaSSCC must run before CarregaValoresEti, which reads the sscc field it sets.
        Try
            CalculaSSCC(TextBox1Palete.Text)
        Catch ex As Exception
            ButtonPrint.Enabled = False
            MsgBox("Insira P.F. Nº 1ª Palete")
            Exit Sub
        End Try
        CarregaValoresEti()
        ButtonPrint.Enabled = True


    End Sub

    Private Sub VerificaReg(ByRef Exists As Boolean)
        '
        Exists = False

        Try
            ' Only the presence of the key matters. The opened key is not kept, and an exception
            ' from the lookup still runs the Finally block and then propagates to the caller.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\CybeZo\ETC") IsNot Nothing Then
                Exists = True
            End If

        Finally
            ' Ends the scope of the RegistryKey object, and causes the Registry to allow garbage collection.
            ' The RegistryKey object is a managed type.
            My.Computer.Registry.CurrentUser.Close()
        End Try


    End Sub


    Private Sub NovaBaseReg(ByVal KeyEmpresa As String, _
                            ByVal KeyChvReg As String, _
                            ByVal KeyNomeComercial As String, _
                            ByVal KeySSCCUltimo As String, _
                            ByVal KeyEAN As String, _
                            ByVal KeyDesc As String, _
                            ByVal KeyRef As String, _
                            ByVal KeyCodRegCodipor As String, _
                            ByVal KeyCodPaisEan As String, _
                            ByVal KeyBeLote As String)

        Dim regKey As Microsoft.Win32.RegistryKey
        '``````````````````````````````````````````````````````
        regKey = My.Computer.Registry.CurrentUser.CreateSubKey("Software\CybeZo\ETC")
        ' entrada de valores
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", _
                                      "NomeRegisto", KeyEmpresa)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", _
                                      "KeyRegisto", KeyChvReg)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", _
                                      "NomeComercial", KeyNomeComercial)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", _
                                      "SSCC", KeySSCCUltimo)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", _
                                      "EAN", KeyEAN)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", _
                              "Desc", KeyDesc)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", _
                                      "Ref", KeyRef)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", _
                                      "CodigoRegistoCodipor", KeyCodRegCodipor)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", _
                                      "CodigoPaisEAN", KeyCodPaisEan)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", _
                                      "LOTE", KeyBeLote)


    End Sub

    Private Sub ActualizaBaseReg(ByVal KeyEmpresa As String, _
                            ByVal KeyChvReg As String, _
                            ByVal KeyNomeComercial As String, _
                            ByVal KeySSCCUltimo As String, _
                            ByVal KeyEAN As String, _
                            ByVal KeyDesc As String, _
                            ByVal KeyRef As String, _
                            ByVal KeyCodRegCodipor As String, _
                            ByVal KeyCodPaisEan As String, _
                            ByVal KeyBeLote As String)


        '``````````````````````````````````````````````````````

        ' entrada de valores
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", _
                                      "NomeRegisto", KeyEmpresa)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", _
                                      "KeyRegisto", KeyChvReg)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", _
                                      "NomeComercial", KeyNomeComercial)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", _
                                      "SSCC", KeySSCCUltimo)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", _
                                      "EAN", KeyEAN)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", _
                              "Desc", KeyDesc)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", _
                                      "Ref", KeyRef)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", _
                                      "CodigoRegistoCodipor", KeyCodRegCodipor)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", _
                                      "CodigoPaisEAN", KeyCodPaisEan)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", _
                                      "LOTE", KeyBeLote)


    End Sub
    Private Sub ActualizaReg(ByVal Chave As String, ByVal valor As String)

        ' Writes or overwrites a single named string value under the same v2.0 key used by the
        ' bulk writers.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", _
                                             Chave, valor)
    End Sub


    Private Sub ConsultaReg(ByRef Chave As String, ByRef valor As String)

        ' The incoming valor is passed as the default, so a missing value returns it unchanged. If
        ' the v2.0 key itself is missing, GetValue returns Nothing and valor becomes Nothing.
        Dim Result As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", Chave, valor)
        valor = Result

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim NomeEmpresa As String = String.Empty
        Dim CodLic As String = String.Empty

        ' Both start as String.Empty, so on a fresh machine with the key present but values absent
        ' the licence check receives empty strings.
        ConsultaReg("NomeRegisto", NomeEmpresa)
        ConsultaReg("KeyRegisto", CodLic)

        Dim DadosLicenca As New Licenciamento
        Dim IsLic As Boolean

        ' IsLic is read right after this call to choose between licensed and demonstration mode.
        DadosLicenca.ValidaLicença(NomeEmpresa, CodLic, IsLic)
        If Not IsLic Then
            Licenciado = False
            LabelNomeLicença.Text = "DEMOSNTRATIVO"

        Else
            Licenciado = True
            LabelNomeLicença.Text = NomeEmpresa
            ' This also hides the marking at startup, so a licensed label is clean even before
            ' NovaEti runs.
            ETIQ01.LabelDemonstrativo.Visible = False
        End If


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'FormLicenciamento
        FormLicenciamento.Visible = True


    End Sub
End Class
