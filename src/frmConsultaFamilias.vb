''' <summary>
''' A lookup dialog that fills a grid with family rows, puts the cursor in the Nombre_Padre cell of
''' the filter row when shown, and hands the chosen familia_id back to the caller through the form's
''' Tag. Double-click or Enter on a data row stores the id, sets tSeleccionoAlgo and closes.
''' Deactivate, Leave and Escape clear Tag while that flag is still false, so the caller reads
''' Nothing when no row was picked. The flag must be true before Close runs, or those handlers may
''' erase the stored id.
''' </summary>
Public Class frmConsultaFamilias
    'buscaor Familia
    Private tSeleccionoAlgo As Boolean = False

    Private Sub frmConsultaFamilias_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        Try
            ' Once a row has been chosen, its id in Tag is kept; otherwise losing activation
            ' leaves Tag empty.
            If Not tSeleccionoAlgo Then
                Me.Tag = Nothing
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub frmConsultaFamilias_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Leave
        Try
            ' Same rule as on Deactivate, applied when the Leave event fires.
            If Not tSeleccionoAlgo Then
                Me.Tag = Nothing
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmConsultaFamilias_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'carga de la tabla
            Me.Vw_Consulta_FamiliasTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Familias)
        Catch ex As Exception
            ' A failed fill is only reported, and the form still opens with whatever rows the grid
            ' already holds.
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub frmConsultaFamilias_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The column is looked up by key, and nothing here catches the error if the band has no
        ' Nombre_Padre column.
        Dim xColNombre As Infragistics.Win.UltraWinGrid.UltraGridColumn = Me.Vw_Consulta_FamiliasUltraGrid.DisplayLayout.Bands(0).Columns("Nombre_Padre")
        Me.Vw_Consulta_FamiliasUltraGrid.ActiveCell = Me.Vw_Consulta_FamiliasUltraGrid.Rows.FilterRow.Cells(xColNombre)
        ' Entering edit mode on the filter cell lets the user type a filter at once, without
        ' clicking first.
        Me.Vw_Consulta_FamiliasUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.EnterEditMode, False, False)
        Me.Vw_Consulta_FamiliasUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.Enter, False, False)
    End Sub

    Private Sub Vw_Consulta_FamiliasUltraGrid_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles Vw_Consulta_FamiliasUltraGrid.DoubleClickRow
        Try
            tSeleccionoAlgo = True
            ' The flag is set before Close so the Deactivate and Leave handlers leave this value
            ' in place.
            Me.Tag = e.Row.Cells("familia_id").Value
            Me.Close()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Vw_Consulta_FamiliasUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Vw_Consulta_FamiliasUltraGrid.InitializeLayout
        ' Columns are resized together so they fill the grid's width.
        Me.Vw_Consulta_FamiliasUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub Vw_Consulta_FamiliasUltraGrid_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Vw_Consulta_FamiliasUltraGrid.KeyDown
        Dim codigoTecla As Integer = e.KeyValue
        Select Case codigoTecla
            Case Keys.Up : 'arriba
                ' Edit mode is left first so the arrow key moves between rows or cells instead of
                ' the caret inside the filter text. For example, Down from the filter box moves to
                ' the first data row.
                Me.Vw_Consulta_FamiliasUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode, False, False)
                Me.Vw_Consulta_FamiliasUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.AboveRow, False, False)
                e.Handled = True
            Case Keys.Down : 'abajo
                Me.Vw_Consulta_FamiliasUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode, False, False)
                Me.Vw_Consulta_FamiliasUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.BelowRow, False, False)
                e.Handled = True
            Case Keys.Right : 'derecha
                Me.Vw_Consulta_FamiliasUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode, False, False)
                Me.Vw_Consulta_FamiliasUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.NextCell, False, False)
                e.Handled = True
            Case Keys.Left : 'dizquierad
                Me.Vw_Consulta_FamiliasUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode, False, False)
                Me.Vw_Consulta_FamiliasUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.PrevCell, False, False)
                e.Handled = True
            Case Keys.Enter : 'enter selecciona
                Dim xFila As Infragistics.Win.UltraWinGrid.UltraGridRow = Me.Vw_Consulta_FamiliasUltraGrid.ActiveRow
                ' With the filter row or no row active, Enter does nothing and the key is left for
                ' the grid to handle.
                If xFila IsNot Nothing AndAlso Not xFila.IsFilterRow Then
                    Me.Tag = xFila.Cells("familia_id").Value
                    tSeleccionoAlgo = True
                    Me.Close()
                    e.Handled = True
                End If
            Case Keys.Escape : 'escape
                ' Escape closes without choosing a row, but an id already stored after a selection
                ' is kept. Handled is not set here.
                If Not tSeleccionoAlgo Then
                    Me.Tag = Nothing
                End If
                Me.Close()
        End Select
    End Sub

End Class
