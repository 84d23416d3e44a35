' Prints a cheque, invoice or receipt with Crystal Reports when the form loads, choosing the
' document from the text of lblReporte and the record id from the form's Tag. Each branch follows
' the same path: read the printer name and paper name for that record from SQL Server, fill a
' typed dataset through a table adapter, bind it to the report, match the paper name against the
' printer's paper sizes and send the report to the printer and the on-form viewer. One connection
' field serves the lookups, and any exception ends up in a message box, with the connection closed
' in the Finally block.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient
Public Class frmReportesCR
 ''' <summary>
 ''' Built from the garsazaCS setting when the form is created and reused by every lookup in the
 ''' Load handler; it is only opened and closed, never disposed here.
 ''' </summary>
 Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)
    Private Sub frmReportesCR_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Opening a connection that is already open throws, so it is closed first to let Open
            ' below succeed on a reused form.
            If sqlConnection1.State = ConnectionState.Open Then
                sqlConnection1.Close()
            End If
            sqlConnection1.Open()
            ' The three label codes are tested with separate If blocks, but only one can equal the
            ' text, so at most one branch runs; any other text just opens and closes the
            ' connection.
            If lblReporte.Text = "CH" Then

                'LAS PREPARACIONES PARA LA IMPRESION DIRECTA SIN MOSTRAR FORMULARIOS, POR RUC

                Dim report As New ReportDocument
                Dim popts As CrystalDecisions.CrystalReports.Engine.PrintOptions = Nothing
                'Cargamos el reporte
                Dim reportPath As String
                ' The path is built from the process's current directory, not the executable's
                ' folder, so a changed working directory makes Load fail and the Catch shows the
                ' error.
                reportPath = My.Computer.FileSystem.CurrentDirectory.ToString & "\reportes\FormatoVoucherBravaVio.rpt"
                report.Load(reportPath)
                Dim NombreDeLaImpresora As String = Nothing

                Dim nombre_papel As String = Nothing
                ' Me.Tag carries the bank movement id; Val turns "125" into 125 and non-numeric
                ' text such as "abc" into 0, which matches no row.
                Dim cmd As SqlCommand = New SqlCommand("select a.impresora from Bancos_Cuentas a inner join Bancos_Movimientos_Enc b on a.cuenta_id = b.cuenta_id where banco_movimiento_id = @id", sqlConnection1)
                cmd.Parameters.AddWithValue("@id", Val(Me.Tag))

                cmd.CommandType = CommandType.Text
                ' ExecuteScalar gives Nothing when no row matches, so ToString throws and control
                ' jumps to the Catch; a NULL column comes back as DBNull, whose ToString is an
                ' empty string.
                NombreDeLaImpresora = cmd.ExecuteScalar.ToString
                Dim cmd2 As SqlCommand = New SqlCommand("select a.nombre_papel from Bancos_Cuentas a inner join Bancos_Movimientos_Enc b on a.cuenta_id = b.cuenta_id where banco_movimiento_id = @id", sqlConnection1)
                cmd2.Parameters.AddWithValue("@id", Val(Me.Tag))
                cmd2.CommandType = CommandType.Text
                nombre_papel = cmd2.ExecuteScalar.ToString
                MsgBox("Se imprimira en:" & NombreDeLaImpresora)
                ' The lookups are finished here; closing again in Finally does no harm because
                ' Close on a closed connection does not throw.
                sqlConnection1.Close()
                Me.Vw_Consulta_Impresion_ChequesTableAdapter.FillById(Me.GastosDS.Vw_Consulta_Impresion_Cheques, Val(Me.Tag))

                'fin del llenar reporte
                report.SetDataSource(Me.GastosDS.Vw_Consulta_Impresion_Cheques.DataSet)
                Dim MyPrintDocument As New System.Drawing.Printing.PrintDocument
                Dim lPaperSize As Integer
                ' Setting the printer name first makes PaperSizes list the sizes offered by that
                ' printer rather than the default printer.
                MyPrintDocument.PrinterSettings.PrinterName = NombreDeLaImpresora
                For index As Integer = 0 To MyPrintDocument.PrinterSettings.PaperSizes.Count - 1
                    If MyPrintDocument.PrinterSettings.PaperSizes(index).PaperName = nombre_papel Then
                        ' Reads the private kind field of the matching PaperSize by reflection and
                        ' casts the integer to the Crystal PaperSize enum by value, so both enums
                        ' must agree on the number; the first exact name match wins, and with no
                        ' match the report keeps its stored paper size.
                        lPaperSize = MyPrintDocument.PrinterSettings.PaperSizes(index).GetType.GetField("kind", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic).GetValue(MyPrintDocument.PrinterSettings.PaperSizes(index))
                        report.PrintOptions.PaperSize = CType(lPaperSize, CrystalDecisions.Shared.PaperSize)
                        Exit For
                    End If
                Next
                ' Also hands the report to the viewer on the form so the document is shown as well
                ' as printed.
                Reporte.ReportSource = report
                report.PrintOptions.PrinterName = NombreDeLaImpresora
                ' One copy, not collated, and page range 0 to 0, which Crystal treats as all
                ' pages.
                report.PrintToPrinter(1, False, 0, 0)

            End If

            ' Invoice branch: same steps, but printer and paper come from the resolution linked to
            ' the invoice header, looked up by transaction id.
            If lblReporte.Text = "FV" Then
                Dim popts As CrystalDecisions.CrystalReports.Engine.PrintOptions = Nothing
                'Cargamos el reporte
                Dim report As New ReportDocument
                Dim reportPath As String
                reportPath = My.Computer.FileSystem.CurrentDirectory.ToString & "\reportes\ReporteFactura.rpt"
                report.Load(reportPath)
                Dim NombreDeLaImpresora As String = Nothing

                Dim nombre_papel As String = Nothing
                Dim cmd As SqlCommand = New SqlCommand("select a.impresora from Empresas_Resoluciones a inner join Facturas_Recibos_Encabezado b on a.resolucion_id = b.resolucion_id where transaccion_id = @id", sqlConnection1)
                cmd.Parameters.AddWithValue("@id", Val(Me.Tag))

                cmd.CommandType = CommandType.Text
                NombreDeLaImpresora = cmd.ExecuteScalar.ToString
                Dim cmd2 As SqlCommand = New SqlCommand("select a.nombre_papel from Empresas_Resoluciones a inner join Facturas_Recibos_Encabezado b on a.resolucion_id = b.resolucion_id where transaccion_id = @id", sqlConnection1)
                cmd2.Parameters.AddWithValue("@id", Val(Me.Tag))
                cmd2.CommandType = CommandType.Text
                nombre_papel = cmd2.ExecuteScalar.ToString

                MsgBox("Se imprimira en:" & NombreDeLaImpresora)
                sqlConnection1.Close()
                ' The invoice and receipt branches share this dataset and fill method, so the two
                ' reports read the same view and differ only in their .rpt files.
                Me.Vw_Consulta_Facturas_Recibos_ImpresionTableAdapter.FillByTransaccion(Me.ImpresionFacturasRecibosDS.Vw_Consulta_Facturas_Recibos_Impresion, Val(Me.Tag))

                'fin del llenar reporte
                report.SetDataSource(Me.ImpresionFacturasRecibosDS.Vw_Consulta_Facturas_Recibos_Impresion.DataSet)
                Dim MyPrintDocument As New System.Drawing.Printing.PrintDocument
                Dim lPaperSize As Integer
                MyPrintDocument.PrinterSettings.PrinterName = NombreDeLaImpresora

                For index As Integer = 0 To MyPrintDocument.PrinterSettings.PaperSizes.Count - 1
                    If MyPrintDocument.PrinterSettings.PaperSizes(index).PaperName = nombre_papel Then
                        ' Same reflection lookup as the cheque branch, giving the printer's
                        ' numeric paper kind for the named paper.
                        lPaperSize = MyPrintDocument.PrinterSettings.PaperSizes(index).GetType.GetField("kind", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic).GetValue(MyPrintDocument.PrinterSettings.PaperSizes(index))
                        report.PrintOptions.PaperSize = CType(lPaperSize, CrystalDecisions.Shared.PaperSize)

                        Exit For
                    End If

                Next
                Reporte.ReportSource = report
                report.PrintOptions.PrinterName = NombreDeLaImpresora
                ' Same print arguments as above: one uncollated copy of all pages.
                report.PrintToPrinter(1, False, 0, 0)
            End If

            ' Receipt branch: uses the same lookups and dataset as the invoice branch with
            ' ReporteRecibo.rpt.
            If lblReporte.Text = "RE" Then
                Dim popts As CrystalDecisions.CrystalReports.Engine.PrintOptions = Nothing
                'Cargamos el reporte
                Dim report As New ReportDocument
                Dim reportPath As String
                reportPath = My.Computer.FileSystem.CurrentDirectory.ToString & "\reportes\ReporteRecibo.rpt"
                report.Load(reportPath)
                Dim NombreDeLaImpresora As String = Nothing

                Dim nombre_papel As String = Nothing
                Dim cmd As SqlCommand = New SqlCommand("select a.impresora from Empresas_Resoluciones a inner join Facturas_Recibos_Encabezado b on a.resolucion_id = b.resolucion_id where transaccion_id = @id", sqlConnection1)
                cmd.Parameters.AddWithValue("@id", Val(Me.Tag))

                cmd.CommandType = CommandType.Text
                NombreDeLaImpresora = cmd.ExecuteScalar.ToString
                Dim cmd2 As SqlCommand = New SqlCommand("select a.nombre_papel from Empresas_Resoluciones a inner join Facturas_Recibos_Encabezado b on a.resolucion_id = b.resolucion_id where transaccion_id = @id", sqlConnection1)
                cmd2.Parameters.AddWithValue("@id", Val(Me.Tag))
                cmd2.CommandType = CommandType.Text
                nombre_papel = cmd2.ExecuteScalar.ToString

                MsgBox("Se imprimira en:" & NombreDeLaImpresora)
                sqlConnection1.Close()
                Me.Vw_Consulta_Facturas_Recibos_ImpresionTableAdapter.FillByTransaccion(Me.ImpresionFacturasRecibosDS.Vw_Consulta_Facturas_Recibos_Impresion, Val(Me.Tag))

                'fin del llenar reporte
                report.SetDataSource(Me.ImpresionFacturasRecibosDS.Vw_Consulta_Facturas_Recibos_Impresion.DataSet)
                Dim MyPrintDocument As New System.Drawing.Printing.PrintDocument
                Dim lPaperSize As Integer
                MyPrintDocument.PrinterSettings.PrinterName = NombreDeLaImpresora

                For index As Integer = 0 To MyPrintDocument.PrinterSettings.PaperSizes.Count - 1
                    If MyPrintDocument.PrinterSettings.PaperSizes(index).PaperName = nombre_papel Then
                        lPaperSize = MyPrintDocument.PrinterSettings.PaperSizes(index).GetType.GetField("kind", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic).GetValue(MyPrintDocument.PrinterSettings.PaperSizes(index))
                        report.PrintOptions.PaperSize = CType(lPaperSize, CrystalDecisions.Shared.PaperSize)

                        Exit For
                    End If

                Next
                ' The receipt report gets its viewer source and printer name here, and this branch
                ' ends after that.
                Reporte.ReportSource = report
                report.PrintOptions.PrinterName = NombreDeLaImpresora
            End If

        Catch ex As Exception
            ' Any failure in the branches above, such as a missing .rpt file, no matching row or
            ' an unknown printer, is reported only through this message.
            MsgBox(ex.Message)

        Finally
            ' Runs on success and on error, so the shared connection is left closed after Load.
            sqlConnection1.Close()
        End Try
    End Sub
End Class
