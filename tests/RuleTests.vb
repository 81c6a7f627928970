Imports Microsoft.Win32
Imports Xunit
Imports Program = ValdeRio.My.MyProject

''' <summary>The rules and branches that the jobs rest on, each on its own path.</summary>
Public Class RuleTests

    <Fact>
    Public Sub Total_IsZeroWhenAQuantityIsNotAnInteger()
        Ui.RunOnMainWindow(
            Sub(f)
                f.Button1.PerformClick()
                ' "x" is not an integer, so the total becomes 0 instead of a product.
                f.TextBoxQtdCx.Text = "x"
                Assert.Equal("0", f.TextBoxTotalEtiq.Text)
                Assert.False(f.ButtonPrint.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub Sscc_KeepsAPalletNumberLongerThan11DigitsWhole()
        Ui.RunOnMainWindow(
            Sub(f)
                f.TextBox1Palete.Text = "123456789012"
                f.Button1.PerformClick()
                ' A 12-digit pallet number is appended whole to 5609618, giving 19 digits with no
                ' padding and nothing cut.
                Assert.Equal("5609618123456789012", Program.Forms.ETIQ01.LabelSSCC.Text)
                Assert.Equal("Ê005609618123456789012", Program.Forms.ETIQ01.BarcodeProfessional1.Code)
            End Sub)
    End Sub

    <Fact>
    Public Sub Sscc_AnEmptyOrNonNumericPalletNumberIsRefusedAndPrintTurnsOff()
        Dim messages = Ui.RunOnMainWindow(
            Sub(f)
                For Each pallet In {"abc", ""}
                    ' Each pass first builds a valid label from pallet 20, so Print is on and the
                    ' SSCC is filled before the bad value must undo both.
                    f.TextBox1Palete.Text = "20"
                    f.Button1.PerformClick()
                    f.TextBox1Palete.Text = pallet
                    f.Button1.PerformClick()
                    Assert.False(f.ButtonPrint.Enabled)
                    Assert.Equal("", Program.Forms.ETIQ01.LabelSSCC.Text)
                Next
            End Sub)
        ' Demo comes from start-up, then one prompt for each refused pallet value, "abc" and "".
        Assert.Equal({JobTests.Demo, "Insira P.F. Nº 1ª Palete", "Insira P.F. Nº 1ª Palete"}, messages)
    End Sub

    <Fact>
    Public Sub Label_AFieldLeftEmptyOnTheFormShowsEmpty()
        Ui.RunOnMainWindow(
            Sub(f)
                f.TextBoxLOTE.Text = ""
                f.Button1.PerformClick()
                Assert.Equal("", Program.Forms.ETIQ01.LabelLOTE.Text)
                ' An empty lot leaves nothing between Ê10 and the next marker, so the barcode runs
                ' straight on to Ë2410500000133.
                Assert.Equal("Ê10Ë2410500000133", Program.Forms.ETIQ01.BarcodeProfessional2.Code)
            End Sub)
    End Sub

    <Fact>
    Public Sub Valida_PromptsForTheFirstEmptyFieldInScreenOrderAndWritesNothing()
        Dim messages = Ui.Run(
            Sub()
                Dim lic = Program.Forms.FormLicenciamento
                lic.Show()
                ' Each click meets the first field that is still empty, and only then is that
                ' field filled. The five prompts therefore follow screen order, and the fifth
                ' click still finds a field empty.
                For Each field In {lic.TextBoxNome, lic.TextBoxLicença, lic.TextBoxNomeComercial, lic.TextBoxCodPais, lic.TextBoxCodRegCodipor}
                    lic.ButtonValida.PerformClick()
                    field.Text = "x"
                Next
            End Sub)
        Assert.Equal({"Insira P.F. Nome Registo", "Insira P.F. a Chave de Licença", "Insira P.F. Nome Comercial",
                      "Insira P.F. Codigo do País", "Insira P.F. Codigo Registo na Codipor"}, messages)
        ' No click ever passed validation, so no registry key was created.
        Assert.Null(Registry.CurrentUser.OpenSubKey("Software\CybeZo"))
    End Sub
End Class
