Imports System.Drawing
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.ApplicationServices
Imports Microsoft.Win32
Imports Xunit
Imports Program = ValdeRio.My.MyProject
Imports ZXing

''' <summary>One test a job, each driving the program's default instances as Form1 joins them.</summary>
Public Class JobTests

    ''' <summary>
    ''' The licence message that Form1 raises while unlicensed; RuleTests also compares it against
    ''' the texts captured by Ui.Run.
    ''' </summary>
    Friend Const Demo As String = "Licença Inválida! Funcionamento em Versão Demonstrativa"

    <Fact>
    Public Sub Start_ShowsTheLicenceMessageThenForm1InDemoMode()
        ' Uses Ui.Run rather than RunOnMainWindow so that the application framework itself builds
        ' the main form.
        Dim messages = Ui.Run(
            Sub()
                Dim app As WindowsFormsApplicationBase = Program.Application
                Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
                ' OnCreateMainForm and MainForm are not public on WindowsFormsApplicationBase, so
                ' they are reached by reflection; the check then proves the framework picks the
                ' default Form1 instance.
                GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
                Dim main = GetType(WindowsFormsApplicationBase).GetProperty("MainForm", flags).GetValue(app)
                Assert.Same(Program.Forms.Form1, main)
                Program.Forms.Form1.Show()
                Assert.False(Program.Forms.Form1.Licenciado)
                Assert.Equal("DEMOSNTRATIVO", Program.Forms.Form1.LabelNomeLicença.Text)
            End Sub)
        ' Exactly one message is captured, so starting and showing Form1 raises the demo notice
        ' once and nothing more.
        Assert.Equal({Demo}, messages)
    End Sub

    <Fact>
    Public Sub TypingAQuantity_SetsTheTotalAndTurnsPrintOff()
        Ui.RunOnMainWindow(
            Sub(f)
                ' Button1 turns Print on first, so the later assertion shows that editing a
                ' quantity turns it back off.
                f.Button1.PerformClick()
                f.TextBoxQtdCx.Text = "12"
                f.TextBoxQtdPaletes.Text = "3"
                ' The total is 12 boxes times 3 pallets, which gives 36.
                Assert.Equal("36", f.TextBoxTotalEtiq.Text)
                Assert.False(f.ButtonPrint.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub Refresh_FillsTheLabelWithTheSsccAndGs1Barcodes()
        Ui.RunOnMainWindow(
            Sub(f)
                f.Button1.PerformClick()
                Dim label = Program.Forms.ETIQ01
                Assert.True(label.Visible)
                ' The SSCC is 5609618 followed by the pallet number padded to 11 digits, so the
                ' starting pallet gives 560961800000000020; BarcodeProfessional1 carries it after
                ' the marker Ê and the prefix 00.
                Assert.Equal("560961800000000020", label.LabelSSCC.Text)
                Assert.Equal("Ê00560961800000000020", label.BarcodeProfessional1.Code)
                Assert.Equal("Ê10105/08Ë2410500000133", label.BarcodeProfessional2.Code)
                Assert.Equal("Ë4002080874Ë2410500000133", label.BarcodeProfessional3.Code)
                Assert.Equal("Ê02158609618452427Ê371Ê1105/2008", label.BarcodeProfessional4.Code)
                Assert.True(f.ButtonPrint.Enabled)
            End Sub)
    End Sub

    ''' <summary>
    ''' The main window is in front when "Imprimir" is clicked: the page must still show the label,
    ''' its demo banner drawn and its four barcodes read back as the GS1 data that the label holds.
    ''' </summary>
    <Fact>
    Public Sub Print_WritesThePageOfTheLabelAsPng()
        ' The print stub writes DocumentName & ".png" into the current folder, so the test
        ' switches to an empty temporary folder for the page.
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim before = Environment.CurrentDirectory
        Try
            Environment.CurrentDirectory = folder
            Ui.RunOnMainWindow(
                Sub(f)
                    f.Button1.PerformClick()
                    Dim label = Program.Forms.ETIQ01
                    ' Each window that an earlier test opened moved the label's default place further down.
                    label.Location = Point.Empty
                    ' With Form1 in front of the label, the page can only show the label if
                    ' printing raises it again before the capture.
                    f.BringToFront()
                    f.ButtonPrint.PerformClick()
                    Dim file = Path.Combine(folder, "document.png")
                    ' These four bytes start the standard PNG signature.
                    Assert.Equal(New Byte() {&H89, &H50, &H4E, &H47}, IO.File.ReadAllBytes(file).Take(4).ToArray())
                    Using page As New Bitmap(file)
                        ' The page is exactly the label's client area, because the print stub
                        ' copies the client area of the form it prints.
                        Assert.Equal(label.ClientSize, page.Size)
                        Dim reader As New BarcodeReader With {.AutoRotate = False}
                        ' With AssumeGS1 set, ZXing reports a leading FNC1 as the prefix "]C1" and
                        ' each later FNC1 as the group separator, character 29.
                        reader.Options.AssumeGS1 = True
                        reader.Options.PossibleFormats = {BarcodeFormat.CODE_128}
                        For Each bars In {label.BarcodeProfessional1, label.BarcodeProfessional2, label.BarcodeProfessional3, label.BarcodeProfessional4}
                            ' Each barcode's bounds are moved into label client coordinates so
                            ' that the crop matches its place on the page.
                            Dim area = label.RectangleToClient(bars.RectangleToScreen(bars.ClientRectangle))
                            Using part = page.Clone(area, page.PixelFormat)
                                Dim read = reader.Decode(part)
                                Assert.NotNull(read)
                                ' The first marker becomes "]C1" and each later one becomes
                                ' character 29. For example, Ê10105/08Ë2410500000133 must read as
                                ' ]C110105/08, then character 29, then 2410500000133.
                                Assert.Equal("]C1" & bars.Code.Substring(1).Replace("Ê"c, ChrW(29)).Replace("Ë"c, ChrW(29)), read.Text)
                            End Using
                        Next
                        Dim banner = label.RectangleToClient(label.LabelDemonstrativo.RectangleToScreen(label.LabelDemonstrativo.ClientRectangle))
                        ' Samples one row through the middle of the banner; at least one dark
                        ' pixel shows that the banner was drawn onto the page.
                        Assert.Contains(Enumerable.Range(banner.Left, banner.Width), Function(x) page.GetPixel(x, banner.Top + banner.Height \ 2).GetBrightness() < 0.5)
                    End Using
                End Sub)
        Finally
            ' The old folder is restored before the delete, so the temporary folder is no longer
            ' the current one; the delete is recursive.
            Environment.CurrentDirectory = before
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub Clear_ResetsTheFieldsAndTurnsPrintOff()
        Ui.RunOnMainWindow(
            Sub(f)
                f.Button1.PerformClick()
                f.ButtonLimpa.PerformClick()
                ' Expected values are listed in the same order as the fields on the next two
                ' lines: the pallet number, the per-box quantity and EAN return to 0, both box and
                ' pallet counts return to 1, and the rest are emptied.
                Assert.Equal({"0", "", "", "0", "", "", "1", "1", "0"},
                             {f.TextBox1Palete.Text, f.TextBoxDataFabrico.Text, f.TextBoxDesc.Text, f.TextBoxEAN.Text, f.TextBoxLOTE.Text,
                              f.TextBoxNumEncomenda.Text, f.TextBoxQtdCx.Text, f.TextBoxQtdPaletes.Text, f.TextBoxQtdPorCx.Text})
                Assert.False(f.ButtonPrint.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub ClickInQuantityPerBox_EmptiesIt()
        Ui.RunOnMainWindow(
            Sub(f)
                ' OnMouseClick is protected and a TextBox has no PerformClick, so reflection
                ' raises the click that Form1 handles.
                GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(
                    f.TextBoxQtdPorCx, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
                Assert.Equal("", f.TextBoxQtdPorCx.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Exit_ClosesTheMainWindow()
        Ui.RunOnMainWindow(
            Sub(f)
                f.Button5.PerformClick()
                ' A modeless form that is shown is disposed when it closes, so IsDisposed confirms
                ' that Button5 closed the window.
                Assert.True(f.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub InsertLicence_StoresTheFieldsAndARejectedKeyLeavesTheFormOpen()
        Try
            Dim messages = Ui.RunOnMainWindow(
                Sub(f)
                    f.Button2.PerformClick()
                    Dim lic = Program.Forms.FormLicenciamento
                    Assert.True(lic.Visible)
                    lic.TextBoxNome.Text = "Fulano"
                    lic.TextBoxLicença.Text = "CHAVE-ERRADA"
                    lic.TextBoxNomeComercial.Text = "Comercial"
                    lic.TextBoxCodPais.Text = "560"
                    lic.TextBoxCodRegCodipor.Text = "9618"
                    lic.ButtonValida.PerformClick()
                    Assert.True(lic.Visible)
                    Assert.False(f.Licenciado)
                End Sub)
            ' One Demo message comes from showing Form1 and a second arises during the steps.
            Assert.Equal({Demo, Demo}, messages)
            Dim key = "HKEY_CURRENT_USER\Software\CybeZo\ETC\v2.0"
            ' The five licence fields are stored even though the key was rejected, while the five
            ' label values read back empty.
            Assert.Equal({"Fulano", "CHAVE-ERRADA", "Comercial", "560", "9618", "", "", "", "", ""},
                         {"NomeRegisto", "KeyRegisto", "NomeComercial", "CodigoPaisEAN", "CodigoRegistoCodipor", "SSCC", "EAN", "Desc", "Ref", "LOTE"}.
                         Select(Function(name) CStr(Registry.GetValue(key, name, Nothing))))
        Finally
            ' Removes the whole CybeZo tree, without failing if it is absent, so that later tests
            ' start with no stored licence.
            Registry.CurrentUser.DeleteSubKeyTree("Software\CybeZo", False)
        End Try
    End Sub

    <Fact>
    Public Sub LabelLoad_KeepsTheDemoBannerWhileUnlicensed()
        Ui.RunOnMainWindow(
            Sub(f)
                ' Showing ETIQ01 directly runs its load before Button1 fills it; the banner must
                ' stay visible both times.
                Program.Forms.ETIQ01.Show()
                Assert.True(Program.Forms.ETIQ01.LabelDemonstrativo.Visible)
                f.Button1.PerformClick()
                Assert.True(Program.Forms.ETIQ01.LabelDemonstrativo.Visible)
            End Sub)
    End Sub
End Class
