' Stand-in for Microsoft.Office.Interop.Excel (Application, Workbooks.Add, sheets(name),
' Range(..).Value, saveas, close): SaveAs writes a real .xlsx through DocumentFormat.OpenXml.
Imports DocumentFormat.OpenXml.Packaging
Imports X = DocumentFormat.OpenXml.Spreadsheet

Namespace Global.Microsoft.Office.Interop.Excel

    Public Class Application
        Public Property Visible As Boolean
        Public ReadOnly Property Workbooks As New Workbooks
    End Class

    Public Class Workbooks
        Public Function Add() As Workbook
            Return New Workbook
        End Function
    End Class

    Public Class Workbook
        Private Planilha As New Worksheet

        ' A new workbook's first sheet: "Plan1" in older Office versions, "Planilha1" in newer.
        Public ReadOnly Property Sheets(Index As Object) As Worksheet
            Get
                ' This stub holds one sheet and accepts only these two names; Excel's Sheets also
                ' takes a sheet's position number.
                If Index <> "Plan1" AndAlso Index <> "Planilha1" Then Throw New ArgumentException("Planilha inexistente: " & Index)
                Return Planilha
            End Get
        End Property

        Public Sub SaveAs(Filename As Object)
            Using doc = SpreadsheetDocument.Create(CStr(Filename), DocumentFormat.OpenXml.SpreadsheetDocumentType.Workbook)
                Dim parte = doc.AddWorkbookPart()
                parte.Workbook = New X.Workbook()
                Dim folha = parte.AddNewPart(Of WorksheetPart)()
                Dim dados As New X.SheetData()
                folha.Worksheet = New X.Worksheet(dados)
                Dim linhas = From c In Planilha.Celulas Where c.Value IsNot Nothing AndAlso Not IsDBNull(c.Value)
                             Let Coluna = c.Key.TrimEnd("0123456789".ToCharArray)
                             Group By Linha = CUInt(c.Key.Substring(Coluna.Length)) Into Celulas = Group
                             Order By Linha
                For Each l In linhas
                    Dim linha As New X.Row() With {.RowIndex = l.Linha}
                    For Each c In l.Celulas.OrderBy(Function(k) k.Coluna.PadLeft(3))
                        linha.Append(Celula(c.c.Key, c.c.Value))
                    Next
                    dados.Append(linha)
                Next
                parte.Workbook.AppendChild(New X.Sheets()).Append(New X.Sheet() With {.Id = parte.GetIdOfPart(folha), .SheetId = 1, .Name = "Plan1"})
            End Using
        End Sub

        ' Numbers stay numbers; the rest is text, less the leading apostrophe that marks text in Excel.
        Private Function Celula(Ref As String, Valor As Object) As X.Cell
            Dim tipo = Type.GetTypeCode(Valor.GetType)
            If tipo >= TypeCode.SByte AndAlso tipo <= TypeCode.Decimal Then
                Return New X.Cell() With {.CellReference = Ref, .CellValue = New X.CellValue(Convert.ToString(Valor, Globalization.CultureInfo.InvariantCulture))}
            End If
            Dim texto As String = Valor
            If texto.StartsWith("'") Then texto = texto.Substring(1)
            Return New X.Cell(New X.InlineString(New X.Text(texto))) With {.CellReference = Ref, .DataType = X.CellValues.InlineString}
        End Function

        ''' <summary>
        ''' Empty in this stub; Excel's Workbook.Close closes the workbook.
        ''' </summary>
        Public Sub Close()
        End Sub
    End Class

    Public Class Worksheet
        Friend Celulas As New Dictionary(Of String, Object)

        Public ReadOnly Property Range(Cell1 As Object) As Range
            Get
                Return New Range With {.Planilha = Me, .Ref = UCase(Cell1)}
            End Get
        End Property
    End Class

    Public Class Range
        Friend Planilha As Worksheet, Ref As String

        ''' <summary>
        ''' Write-only in this stub; in Excel, Range.Value can also be read.
        ''' </summary>
        Public WriteOnly Property Value As Object
            Set(v As Object)
                Planilha.Celulas(Ref) = v
            End Set
        End Property
    End Class

End Namespace
