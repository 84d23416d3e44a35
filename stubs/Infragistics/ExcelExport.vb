' Stands in for the Infragistics control suite (Infragistics.Win.UltraWinGrid.ExcelExport and
' Infragistics.Documents.Excel): writes a grid's shown columns (captions first) and shown rows to an
' .xlsx workbook through the Open XML SDK.
Imports System.ComponentModel
Imports System.Globalization
Imports System.Linq
Imports System.Windows.Forms
Imports DocumentFormat.OpenXml
Imports DocumentFormat.OpenXml.Packaging
Imports DocumentFormat.OpenXml.Spreadsheet

Namespace Infragistics.Documents.Excel
    ''' <summary>
    ''' In this stub WorkbookFormat has only the two Open XML workbook kinds, unlike Infragistics,
    ''' whose enum also names Excel97To2003 and template formats.
    ''' </summary>
    Public Enum WorkbookFormat
        Excel2007
        Excel2007MacroEnabled
    End Enum
End Namespace

Namespace Infragistics.Win.UltraWinGrid.ExcelExport

    Public Class UltraGridExcelExporter
        Inherits Component

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ''' <summary>
        ''' Export is a Sub here and hands back nothing, unlike Infragistics, whose Export returns
        ''' the Workbook it wrote.
        ''' </summary>
        Public Sub Export(grid As UltraGrid, fileName As String, workbookFormat As Infragistics.Documents.Excel.WorkbookFormat)
            Dim view As DataGridView = grid
            Dim columns = view.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
            Dim docType = If(workbookFormat = Infragistics.Documents.Excel.WorkbookFormat.Excel2007MacroEnabled,
                          SpreadsheetDocumentType.MacroEnabledWorkbook, SpreadsheetDocumentType.Workbook)
            Using doc = SpreadsheetDocument.Create(fileName, docType)
                Dim book = doc.AddWorkbookPart()
                book.Workbook = New Workbook()
                Dim sheetPart = book.AddNewPart(Of WorksheetPart)()
                Dim data As New SheetData()
                Dim header As New Row()
                For Each c In columns
                    header.Append(TextCell(c.HeaderText))
                Next
                data.Append(header)
                For Each r As DataGridViewRow In view.Rows
                    If r.IsNewRow OrElse Not r.Visible Then Continue For
                    Dim row As New Row()
                    For Each c In columns
                        row.Append(ValueCell(r.Cells(c.Index)))
                    Next
                    data.Append(row)
                Next
                sheetPart.Worksheet = New Worksheet(data)
                Dim sheets = book.Workbook.AppendChild(New Sheets())
                sheets.Append(New Sheet() With {.Id = book.GetIdOfPart(sheetPart), .SheetId = 1UI, .Name = "Hoja1"})
                book.Workbook.Save()
            End Using
        End Sub

        Private Shared Function TextCell(text As String) As Cell
            Return New Cell() With {.DataType = CellValues.InlineString, .InlineString = New InlineString(New Text(If(text, "")))}
        End Function

        Private Shared Function ValueCell(cell As DataGridViewCell) As Cell
            Dim value = cell.Value
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return New Cell()
            If TypeOf cell Is DataGridViewComboBoxCell Then Return TextCell(If(cell.FormattedValue, "").ToString())
            Select Case Type.GetTypeCode(value.GetType())
                Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32,
                     TypeCode.Int64, TypeCode.UInt64, TypeCode.Single, TypeCode.Double, TypeCode.Decimal
                    Return New Cell() With {.DataType = CellValues.Number,
                        .CellValue = New CellValue(Convert.ToString(value, CultureInfo.InvariantCulture))}
                Case TypeCode.Boolean
                    Return New Cell() With {.DataType = CellValues.Boolean, .CellValue = New CellValue(If(CBool(value), "1", "0"))}
                Case TypeCode.DateTime
                    Return TextCell(CDate(value).ToString(If(CDate(value).TimeOfDay = TimeSpan.Zero, "d", "g"), CultureInfo.CurrentCulture))
                Case Else
                    Return TextCell(value.ToString())
            End Select
        End Function
    End Class

End Namespace
