' Stand-in for the DevExpress WinForms library, written for this project; not DevExpress's code.
' Export of GridControl's rows as the grid shows them: a header row of the main view's column
' captions, then one row per item of DataSource. NPOI writes the XLS and XLSX files; CSV is text.

Imports System.Globalization
Imports System.IO
Imports System.Linq
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel
Imports NPOI.XSSF.UserModel

Namespace DevExpress.XtraGrid

    Partial Public Class GridControl

        Public Sub ExportToXls(filePath As String)
            ExportToWorkbook(New HSSFWorkbook(), filePath)
        End Sub

        Public Sub ExportToXlsx(filePath As String)
            ExportToWorkbook(New XSSFWorkbook(), filePath)
        End Sub

        Public Sub ExportToCsv(filePath As String)
            File.WriteAllLines(filePath, ExportRows().Select(Function(row) String.Join(",", row.Select(AddressOf CsvField))))
        End Sub

        ''' <summary>The captions, then the cell values of each item, column by column.</summary>
        Private Function ExportRows() As List(Of Object())
            Dim view = TryCast(_mainView, GridView)
            Dim columns = If(view Is Nothing, New GridColumn() {}, view.Columns.ToArray())
            Dim rows As New List(Of Object()) From {columns.Select(Function(c) CObj(c.Caption)).ToArray()}
            If _list IsNot Nothing Then
                For Each item In _list.Cast(Of Object)().ToList()
                    rows.Add(columns.Select(Function(c) CellValue(item, c)).ToArray())
                Next
            End If
            Return rows
        End Function

        Private Sub ExportToWorkbook(book As IWorkbook, filePath As String)
            Dim sheet = book.CreateSheet("Sheet1")
            Dim rows = ExportRows()
            For r = 0 To rows.Count - 1
                Dim row = sheet.CreateRow(r)
                For c = 0 To rows(r).Length - 1
                    Dim value = rows(r)(c)
                    If TypeOf value Is Long OrElse TypeOf value Is Double Then
                        row.CreateCell(c).SetCellValue(CDbl(value))
                    Else
                        row.CreateCell(c).SetCellValue(Convert.ToString(value))
                    End If
                Next
            Next
            Using stream = File.Create(filePath)
                book.Write(stream)
            End Using
        End Sub

        Private Shared Function CsvField(value As Object) As String
            Dim text = Convert.ToString(value, CultureInfo.InvariantCulture)
            If text.IndexOfAny({","c, """"c, ControlChars.Cr, ControlChars.Lf}) < 0 Then Return text
            Return """" & text.Replace("""", """""") & """"
        End Function

    End Class

End Namespace
