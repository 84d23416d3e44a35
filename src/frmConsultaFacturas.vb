' A lookup form that loads issued invoices into a grid and lets the user pick one by
' double-clicking a row or pressing Enter on it. The picked row's serie, no_documento, total and
' empresa_id are copied into the shared g_ variables, and then the form closes. The flag
' tSeleccionoAlgo records whether a pick was made. While it is False, Deactivate, Leave and Escape
' set Me.Tag to Nothing. When the form is shown, focus goes to the filter row in edit mode, and
' the arrow keys are turned into cell navigation.
Imports Infragistics.Win.UltraWinGrid

Public Class frmConsultaFacturas
    ''' <summary>
    ''' Set to True only after the g_ variables have been filled. Once it is True, no handler resets
    ''' Me.Tag.
    ''' </summary>
    Private tSeleccionoAlgo As Boolean = False

    Private Sub frmConsultaFacturas_Deactivate(sender As Object, e As System.EventArgs) Handles Me.Deactivate
        Try
            ' Any loss of activation before a pick clears Tag, and errors here are silently
            ' ignored.
            If Not tSeleccionoAlgo Then
                Me.Tag = Nothing
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmConsultaFacturas_Leave(sender As Object, e As System.EventArgs) Handles Me.Leave
        Try
            ' Same rule as Deactivate, applied when focus leaves the form.
            If Not tSeleccionoAlgo Then
                Me.Tag = Nothing
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmConsultaFacturas_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        ' ----------------------------------------------------------------
        ' Inicializar al cargar el formulario
        ' ----------------------------------------------------------------
        Try
            ' Fills the CobrosDS view table with the FillByFacturasEmitidas query. If this fails,
            ' the message is shown in a box and the form still opens.
            Me.Vw_Consulta_Facturas_RecibosTableAdapter.FillByFacturasEmitidas(Me.CobrosDS.Vw_Consulta_Facturas_Recibos)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Vw_Consulta_Facturas_RecibosUltraGrid_DoubleClickRow(sender As Object, e As DoubleClickRowEventArgs) Handles Vw_Consulta_Facturas_RecibosUltraGrid.DoubleClickRow
        ' ----------------------------------------------------------------
        ' Seleccionar la factura al hacer doble click en el grid
        ' ----------------------------------------------------------------
        Try
            ' Cell values are assigned without conversion. A missing column or an incompatible
            ' value throws, and the Catch reports it. The form stays open with the flag still
            ' False, but any g_ variables assigned before the failing line keep their new values.
            g_Serie_Documento = e.Row.Cells("serie").Value
            g_Numero_Documento = e.Row.Cells("no_documento").Value
            g_Monto_Documento = e.Row.Cells("total").Value
            g_Empresa_Id = e.Row.Cells("empresa_id").Value

            ' The flag is set before Close, so the Deactivate and Leave handlers raised while
            ' closing leave Tag alone.
            tSeleccionoAlgo = True
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub Vw_Consulta_Facturas_RecibosUltraGrid_InitializeLayout(sender As Object, e As InitializeLayoutEventArgs) Handles Vw_Consulta_Facturas_RecibosUltraGrid.InitializeLayout
        ' ----------------------------------------------------------------
        ' Inicializando la configuracion del grid
        ' ----------------------------------------------------------------
    End Sub

    Private Sub Vw_Consulta_Facturas_RecibosUltraGrid_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Vw_Consulta_Facturas_RecibosUltraGrid.KeyDown
        ' Each arrow key first leaves edit mode and then moves the active cell. Up and Down stay
        ' in the column, while Left and Right step through cells in tab order.
        Select Case e.KeyValue
            Case Keys.Up
                Vw_Consulta_Facturas_RecibosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode, False, False) ' Salir de modo de edicion
                Vw_Consulta_Facturas_RecibosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.AboveCell, False, False)   ' Celda de arriba
                e.Handled = True

            Case Keys.Down
                Vw_Consulta_Facturas_RecibosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode, False, False) ' Salir de modo de edicion
                Vw_Consulta_Facturas_RecibosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.BelowCell, False, False)   ' Celda de abajo
                e.Handled = True

            Case Keys.Right
                Vw_Consulta_Facturas_RecibosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode, False, False) ' Salir de modo de edicion
                Vw_Consulta_Facturas_RecibosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.NextCellByTab, False, False)   ' Celda siguiente
                e.Handled = True

            Case Keys.Left
                Vw_Consulta_Facturas_RecibosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode, False, False) ' Salir de modo de edicion
                Vw_Consulta_Facturas_RecibosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.PrevCellByTab, False, False)   ' Celda anterior
                e.Handled = True

            Case Keys.Enter
                ' When there is no active row or the active row is the filter row, Enter does
                ' nothing here and is not marked handled, so the grid still gets it.
                If Vw_Consulta_Facturas_RecibosUltraGrid.ActiveRow Is Nothing OrElse Vw_Consulta_Facturas_RecibosUltraGrid.ActiveRow.IsFilterRow Then
                    Exit Select
                End If
                ' This is the same copy as the double-click path, but without a Try, so a bad cell
                ' value raises out of this handler.
                g_Serie_Documento = Vw_Consulta_Facturas_RecibosUltraGrid.ActiveRow.Cells("serie").Value
                g_Numero_Documento = Vw_Consulta_Facturas_RecibosUltraGrid.ActiveRow.Cells("no_documento").Value
                g_Monto_Documento = Vw_Consulta_Facturas_RecibosUltraGrid.ActiveRow.Cells("total").Value
                g_Empresa_Id = Vw_Consulta_Facturas_RecibosUltraGrid.ActiveRow.Cells("empresa_id").Value

                tSeleccionoAlgo = True
                Me.Close()
                e.Handled = True

            Case Keys.Escape
                ' Escape always closes the form, and e.Handled is left unset.
                If Not tSeleccionoAlgo Then
                    Me.Tag = Nothing
                End If
                Me.Close()
        End Select
    End Sub

    Private Sub frmConsultaFacturas_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        ' ----------------------------------------------------------------
        ' Iniciando el formulario
        ' ----------------------------------------------------------------
        Dim tColumnaNoDocumento As UltraGridColumn = Vw_Consulta_Facturas_RecibosUltraGrid.DisplayLayout.Bands(0).Columns("no_documento")

        Vw_Consulta_Facturas_RecibosUltraGrid.ActiveCell = Vw_Consulta_Facturas_RecibosUltraGrid.Rows.FilterRow.Cells(tColumnaNoDocumento)
        ' Edit mode is entered so that typing goes straight into the filter, and then
        ' FirstCellInRow moves to the filter row's first cell.
        Vw_Consulta_Facturas_RecibosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.EnterEditMode, False, False)
        Vw_Consulta_Facturas_RecibosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.FirstCellInRow, False, False)

    End Sub
End Class
