' Stand-in for the PowerPacks PrintForm component, which this machine lacks: only the members that
' ETIQ01 and Form1 use. There is no printer here, so Print() takes the form's client area as it is
' shown on screen (DrawToBitmap gives a black page under Mono) and writes that page as a PNG file.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property DocumentName As String
        Public Property Form As Form
        Public Property PrintAction As PrintAction
        Public Property PrinterSettings As PrinterSettings
        ''' <summary>Where the page goes; when empty, DocumentName & ".png" in the current folder.</summary>
        Public Property PrintFileName As String

        Public Sub Print()
            ' The form may only just have been raised above another window: let it repaint first.
            Form.Refresh()
            Global.System.Windows.Forms.Application.DoEvents()
            Dim area As Rectangle = Form.RectangleToScreen(Form.ClientRectangle)
            Using page As New Bitmap(area.Width, area.Height)
                Using g As Graphics = Graphics.FromImage(page)
                    g.CopyFromScreen(area.Location, Point.Empty, area.Size)
                End Using
                page.Save(If(String.IsNullOrEmpty(PrintFileName), DocumentName & ".png", PrintFileName), ImageFormat.Png)
            End Using
        End Sub
    End Class
End Namespace
