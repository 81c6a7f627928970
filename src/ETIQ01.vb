''' <summary>
''' On load, hides LabelDemonstrativo when Form1.Licenciado is True, otherwise leaving its
''' visibility unchanged.
''' </summary>
Public Class ETIQ01

    Private Sub ETIQ01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Form1.Licenciado = True Then
            LabelDemonstrativo.Visible = False
        End If
    End Sub
End Class
