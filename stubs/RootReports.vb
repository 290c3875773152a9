' Stand-in for Root.Reports (Report, PdfFormatter, Page, FontDef, FontPropMM, PenPropMM, RepString,
' RepLineMM, RepImageMM, AddCB_MM/AddLT_MM/AddRT_MM, Save): writes a real PDF through PDFsharp.
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts

Namespace Global.Root.Reports

    Public Class PdfFormatter
    End Class

    ''' <summary>
    ''' Report ignores the formatter it is given and always writes a PDF through PDFsharp, whereas
    ''' in Root.Reports the formatter passed to Report is what produces the output.
    ''' </summary>
    Public Class Report
        Friend Documento As New PdfSharp.Pdf.PdfDocument
        Friend Paginas As New List(Of XGraphics)

        Public Sub New(Formatter As PdfFormatter)
            If GlobalFontSettings.FontResolver Is Nothing Then GlobalFontSettings.FontResolver = New FontesDejaVu
        End Sub

        Public Sub Save(sFileName As String)
            Paginas.ForEach(Sub(g) g.Dispose())
            Documento.Save(sFileName)
        End Sub
    End Class

    ' Every font is drawn with DejaVu (Courier with DejaVu Sans Mono): no Windows font is needed.
    Friend Class FontesDejaVu
        Implements IFontResolver

        Public Function ResolveTypeface(familyName As String, bold As Boolean, italic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
            Return New FontResolverInfo(If(familyName = "Courier", "DejaVuSansMono", "DejaVuSans") & If(bold, "-Bold", ""))
        End Function

        Public Function GetFont(faceName As String) As Byte() Implements IFontResolver.GetFont
            Return IO.File.ReadAllBytes("/usr/share/fonts/truetype/dejavu/" & faceName & ".ttf")
        End Function
    End Class

    Public Class Page
        Private g As XGraphics

        Public Sub New(report As Report)
            g = XGraphics.FromPdfPage(report.Documento.AddPage())
            report.Paginas.Add(g)
        End Sub

        ' Centred on the page, bottom at rY.
        Public Sub AddCB_MM(rY As Double, repObj As RepObj)
            ' The centre is fixed at 105 mm, which is the middle only of the A4 page that PDFsharp
            ' adds by default, whereas Root.Reports centres on the width of the page itself.
            AddCB_MM(105, rY, repObj)
        End Sub

        Public Sub AddCB_MM(rX As Double, rY As Double, repObj As RepObj)
            repObj.Desenhar(g, MM(rX), MM(rY), XStringFormats.BottomCenter)
        End Sub

        Public Sub AddLT_MM(rX As Double, rY As Double, repObj As RepObj)
            repObj.Desenhar(g, MM(rX), MM(rY), XStringFormats.TopLeft)
        End Sub

        Public Sub AddRT_MM(rX As Double, rY As Double, repObj As RepObj)
            repObj.Desenhar(g, MM(rX), MM(rY), XStringFormats.TopRight)
        End Sub
    End Class

    Friend Module Medidas
        Friend Function MM(r As Double) As Double
            Return r * 72 / 25.4
        End Function
    End Module

    Public Class FontDef
        Public Enum StandardFont
            Courier
            Helvetica
        End Enum

        Friend Nome As String

        ''' <summary>
        ''' The report argument is ignored here, and in the other constructor too: only the name is
        ''' kept, and it is resolved to a DejaVu face only when text is drawn.
        ''' </summary>
        Public Sub New(report As Report, sFontName As String)
            Nome = sFontName
        End Sub

        Public Sub New(report As Report, standardFont As StandardFont)
            Nome = standardFont.ToString
        End Sub
    End Class

    Public Class FontPropMM
        Friend Fonte As FontDef, Tamanho As Double
        Public Property bBold As Boolean

        Public Sub New(fontDef As FontDef, rSizeMM As Double)
            Fonte = fontDef
            Tamanho = rSizeMM
        End Sub
    End Class

    Public Class PenPropMM
        Friend Caneta As XPen

        Public Sub New(report As Report, rWidthMM As Double, color As Color)
            Caneta = New XPen(XColor.FromArgb(color.ToArgb), MM(rWidthMM))
        End Sub
    End Class

    Public MustInherit Class RepObj
        ' x, y in points; the alignment says which point of the object they are.
        Friend MustOverride Sub Desenhar(g As XGraphics, x As Double, y As Double, alinhamento As XStringFormat)
    End Class

    Public Class RepString
        Inherits RepObj
        Private Fonte As FontPropMM, Texto As String

        Public Sub New(fontProp As FontPropMM, sText As String)
            Fonte = fontProp
            Texto = sText
        End Sub

        Friend Overrides Sub Desenhar(g As XGraphics, x As Double, y As Double, alinhamento As XStringFormat)
            Dim f As New XFont(Fonte.Fonte.Nome, MM(Fonte.Tamanho), If(Fonte.bBold, XFontStyleEx.Bold, XFontStyleEx.Regular))
            g.DrawString(Texto, f, XBrushes.Black, x, y, alinhamento)
        End Sub
    End Class

    ' A line from the anchor to (rX, rY) millimetres off it.
    Public Class RepLineMM
        Inherits RepObj
        Private Caneta As PenPropMM, dX As Double, dY As Double

        Public Sub New(penProp As PenPropMM, rX As Double, rY As Double)
            Caneta = penProp
            dX = MM(rX)
            dY = MM(rY)
        End Sub

        Friend Overrides Sub Desenhar(g As XGraphics, x As Double, y As Double, alinhamento As XStringFormat)
            g.DrawLine(Caneta.Caneta, x, y, x + dX, y + dY)
        End Sub
    End Class

    Public Class RepImageMM
        Inherits RepObj
        Private Arquivo As String, Largura As Double, Altura As Double

        Public Sub New(sFileName As String, rWidthMM As Double, rHeightMM As Double)
            Arquivo = sFileName
            Largura = MM(rWidthMM)
            Altura = MM(rHeightMM)
        End Sub

        Friend Overrides Sub Desenhar(g As XGraphics, x As Double, y As Double, alinhamento As XStringFormat)
            x -= Largura * alinhamento.Alignment / 2
            y -= Altura * alinhamento.LineAlignment / 2
            Using imagem = XImage.FromFile(Arquivo)
                g.DrawImage(imagem, x, y, Largura, Altura)
            End Using
        End Sub
    End Class

End Namespace
