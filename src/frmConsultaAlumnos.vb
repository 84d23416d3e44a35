' A lookup form that fills a grid from the Vw_Consulta_Alumnos table and returns the chosen row's
' alumno_id in its Tag property. A row is picked by double-clicking it or by pressing Enter on a
' row that is not the filter row. Both paths set the selection flag before closing. Deactivate,
' Leave and Escape clear Tag unless that flag is set, so after a cancel Tag holds Nothing. When
' the form is shown, focus goes to the filter row so the user can start filtering at once.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win

Public Class frmConsultaAlumnos
    ''' <summary>
    ''' Set once a row is picked. It guards the handlers that clear Tag, so the chosen id is not
    ''' wiped while the form closes.
    ''' </summary>
    Dim tSeleccionoAlgo As Boolean = False

    Private Sub frmConsultaAlumnos_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        Try
            ' Without this check, the form losing focus after a pick would erase the id just
            ' stored in Tag.
            If tSeleccionoAlgo = False Then
                Me.Tag = Nothing
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmConsultaAlumnos_Leave(sender As Object, e As EventArgs) Handles Me.Leave
        Try
            If tSeleccionoAlgo = False Then
                Me.Tag = Nothing
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmConsultaAlumnos_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' If the load fails, the error message is shown and the form stays open.
            Me.Vw_Consulta_AlumnosTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Alumnos)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Vw_Consulta_AlumnosUltraGrid_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles Vw_Consulta_AlumnosUltraGrid.DoubleClickRow
        Try
            ' The flag is set before Close so that the handlers running during closing keep the
            ' Tag value.
            tSeleccionoAlgo = True
            Me.Tag = e.Row.Cells("alumno_id").Value
            Me.Close()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Vw_Consulta_AlumnosUltraGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Vw_Consulta_AlumnosUltraGrid.InitializeLayout
        Vw_Consulta_AlumnosUltraGrid.DisplayLayout.AutoFitStyle = AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub Vw_Consulta_AlumnosUltraGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Vw_Consulta_AlumnosUltraGrid.KeyDown

        ' Each arrow key first leaves edit mode, so the key moves between cells rather than the
        ' caret inside the cell. Left and Right follow tab order.
        Select Case e.KeyValue
            Case Keys.Up
                Me.Vw_Consulta_AlumnosUltraGrid.PerformAction(UltraGridAction.ExitEditMode, False, False)
                Me.Vw_Consulta_AlumnosUltraGrid.PerformAction(UltraGridAction.AboveCell, False, False)
                e.Handled = True
            Case Keys.Down
                Me.Vw_Consulta_AlumnosUltraGrid.PerformAction(UltraGridAction.ExitEditMode, False, False)
                Me.Vw_Consulta_AlumnosUltraGrid.PerformAction(UltraGridAction.BelowCell, False, False)
                e.Handled = True
            Case Keys.Right
                Me.Vw_Consulta_AlumnosUltraGrid.PerformAction(UltraGridAction.ExitEditMode, False, False)
                Me.Vw_Consulta_AlumnosUltraGrid.PerformAction(UltraGridAction.NextCellByTab, False, False)
                e.Handled = True
            Case Keys.Left
                Me.Vw_Consulta_AlumnosUltraGrid.PerformAction(UltraGridAction.ExitEditMode, False, False)
                Me.Vw_Consulta_AlumnosUltraGrid.PerformAction(UltraGridAction.PrevCellByTab, False, False)
                e.Handled = True
            Case Keys.Enter

                Dim xFila As UltraGridRow = Me.Vw_Consulta_AlumnosUltraGrid.ActiveRow
                ' The filter row holds filter criteria, not a student, so Enter there picks
                ' nothing and leaves e.Handled false.
                If xFila IsNot Nothing AndAlso Not xFila.IsFilterRow Then
                    Me.Tag = xFila.Cells("alumno_id").Value
                    tSeleccionoAlgo = True
                    Me.Close()

                    e.Handled = True
                End If

            Case Keys.Escape

                ' Escape always closes the form, but it clears Tag only if nothing was picked.
                If tSeleccionoAlgo = False Then
                    Me.Tag = Nothing
                End If

                Me.Close()
        End Select


    End Sub

    Private Sub frmConsultaAlumnos_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown

        Dim xBandFiltro As Infragistics.Win.UltraWinGrid.UltraGridColumn
        xBandFiltro = Vw_Consulta_AlumnosUltraGrid.DisplayLayout.Bands(0).Columns("alumno_apellidos")
        ' The alumno_apellidos column must exist in the first band, or this lookup by key fails.
        Vw_Consulta_AlumnosUltraGrid.ActiveCell = Vw_Consulta_AlumnosUltraGrid.Rows.FilterRow.Cells(xBandFiltro)
        Vw_Consulta_AlumnosUltraGrid.PerformAction(UltraGridAction.EnterEditMode, False, False)
        Vw_Consulta_AlumnosUltraGrid.PerformAction(UltraGridAction.NextRowIntoEdit, False, False)


    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
