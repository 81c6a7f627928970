' Stand-in for the Neodynamic BarcodeProfessional control, which no registry serves: only the members
' that ETIQ01's designer sets. It paints Code as a GS1-128 (Code 128) barcode through ZXing.Net, each
' marker "Ê" and "Ë" taken as FNC1, with the code's text under the bars.
Imports System.Drawing
Imports System.Windows.Forms
Imports ZXing

Namespace Neodynamic.WinControls.BarcodeProfessional

    Public Enum Symbology
        Gs1128 = 85
    End Enum

    Public Enum TiffCompression
        None = 1
    End Enum

    Public Class Margin
        Public Sub New(ByVal left As Double, ByVal top As Double, ByVal right As Double, ByVal bottom As Double)
        End Sub
    End Class

    Public Class BarcodeProfessional
        Inherits Control

        Private codeValue As String = ""

        Public Property BarcodePadding As Margin
        Public Property BarHeight As Double
        Public Property BarRatio As Double
        Public Property BarWidth As Double
        Public Property BarWidthAdjustment As Double
        Public Property BorderColor As Color
        Public Property BorderStyle As Border3DStyle
        Public Property BorderWidth As Double
        Public Property GuardBarHeight As Double
        Public Property IsbnSupplementCode As String
        Public Property Pdf417AspectRatio As Double
        Public Property PlanetHeightShortBar As Double
        Public Property PlanetHeightTallBar As Double
        Public Property PostnetHeightShortBar As Double
        Public Property PostnetHeightTallBar As Double
        Public Property QuietZoneWidth As Double
        Public Property Symbology As Symbology
        Public Property TextFont As Font = Control.DefaultFont
        Public Property TextForeColor As Color = Color.Black
        Public Property TiffCompression As TiffCompression

        Public Property Code As String
            Get
                Return codeValue
            End Get
            Set(ByVal value As String)
                codeValue = value
                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' Only Code, TextFont and TextForeColor shape what this stub paints. Symbology, BarHeight,
        ''' BarWidth, QuietZoneWidth, BarcodePadding and the other settings are stored but never
        ''' read, and the Margin constructor discards its four values, whereas the Neodynamic
        ''' control draws its bars from those settings.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim textHeight As Integer = TextFont.Height
            Dim writer As New BarcodeWriter With {.Format = BarcodeFormat.CODE_128}
            writer.Options.Width = Width
            writer.Options.Height = Height - textHeight
            writer.Options.Margin = 0
            writer.Options.PureBarcode = True
            writer.Options.Hints(EncodeHintType.GS1_FORMAT) = True
            Using bars As Bitmap = writer.Write(codeValue.Replace("Ê"c, ChrW(&HF1)).Replace("Ë"c, ChrW(&HF1)))
                e.Graphics.DrawImageUnscaled(bars, 0, 0)
            End Using
            Using brush As New SolidBrush(TextForeColor), centred As New StringFormat With {.Alignment = StringAlignment.Center}
                e.Graphics.DrawString(codeValue.Replace("Ê", "").Replace("Ë", ""), TextFont, brush,
                                      New RectangleF(0, Height - textHeight, Width, textHeight), centred)
            End Using
        End Sub
    End Class
End Namespace
