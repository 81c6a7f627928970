''' <summary>
''' Compares the given name and key with one fixed pair. A match sets the ByRef flag True; anything
''' else shows a demonstration-mode message.
''' </summary>
Public Class Licenciamento

    Public Sub ValidaLicença(ByVal NomeLicença As String, ByVal Licença As String, ByRef Licenciado As Boolean)

        If NomeLicença = "EMPRESA MODELO S.A." And Licença = "ETC200-010405130326-0899-34001" Then
            Licenciado = True
        Else
            Licença = False
            MsgBox("Licença Inválida! Funcionamento em Versão Demonstrativa")
        End If

    End Sub

End Class
