''' <summary>
''' Checks that five text boxes are filled in, writes their values into a per-user registry key,
''' then asks Licenciamento.ValidaLicença whether the name and key pair is licensed. The form closes
''' only on success. The registry writes come before the licence check, so rejected values are still
''' stored.
''' </summary>
Public Class FormLicenciamento
    Private Sub ButtonValida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonValida.Click
        ' The checks run in field order and stop at the first empty box, so each click shows at
        ' most one message; a box holding only spaces passes.
        If TextBoxNome.Text = "" Then
            MsgBox("Insira P.F. Nome Registo")
            Exit Sub
        End If
        If TextBoxLicença.Text = "" Then
            MsgBox("Insira P.F. a Chave de Licença")
            Exit Sub
        End If
        If TextBoxNomeComercial.Text = "" Then
            MsgBox("Insira P.F. Nome Comercial")
            Exit Sub
        End If
        If TextBoxCodPais.Text = "" Then
            MsgBox("Insira P.F. Codigo do País")
            Exit Sub
        End If
        If TextBoxCodRegCodipor.Text = "" Then
            MsgBox("Insira P.F. Codigo Registo na Codipor")
            Exit Sub
        End If


        Dim SubKeyExiste As Boolean
        Dim Licenciado As Boolean
        Dim NewSubKey As Microsoft.Win32.RegistryKey

        Try
            ' OpenSubKey returns Nothing when the key is missing, which leaves SubKeyExiste at its
            ' default of False.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\CybeZo\ETC") IsNot Nothing Then
                SubKeyExiste = True
            End If

        Finally
            My.Computer.Registry.CurrentUser.Close()
        End Try


        If SubKeyExiste = True Then
            ' cria chave
            NewSubKey = My.Computer.Registry.CurrentUser.CreateSubKey("Software\CybeZo\ETC")
        End If
        ' Registry.SetValue creates the v2.0 subkey if it does not exist, so these writes happen
        ' whatever the earlier check found.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", "NomeRegisto", TextBoxNome.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", "KeyRegisto", TextBoxLicença.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", "NomeComercial", TextBoxNomeComercial.Text)
        ' SSCC, EAN, Desc, Ref and LOTE are reset to empty strings on every attempt.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", "SSCC", "")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", "EAN", "")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", "Desc", "")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", "Ref", "")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", "CodigoRegistoCodipor", TextBoxCodRegCodipor.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", "CodigoPaisEAN", TextBoxCodPais.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0", "LOTE", "")

        Dim Lic As New Licenciamento


        ' Licenciado starts False and is passed ByRef, so only a match sets it True; otherwise the
        ' form stays open.
        Lic.ValidaLicença(TextBoxNome.Text, TextBoxLicença.Text, Licenciado)
        If Licenciado = True Then
            MsgBox("Licenciado com Sucesso")
            Me.Close()
        End If


    End Sub

End Class
