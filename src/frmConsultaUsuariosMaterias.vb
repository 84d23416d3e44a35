''' <summary>
''' A picker form that lists rows for one assignment and returns the chosen row's
''' maestro_asignacion_id through its own Tag. The caller puts an integer filter in Tag before
''' loading, and Load uses it to fill the view. A double-click or Enter on a data row replaces Tag
''' with the chosen id and closes the form. Escape, Deactivate and Leave set Tag to Nothing unless a
''' row was already chosen, so after closing the caller finds either the id or Nothing.
''' </summary>
Public Class frmConsultaUsuariosMaterias
    ''' <summary>
    ''' Set once a row is chosen and never reset, so the clearing handlers leave the chosen id in
    ''' Tag.
    ''' </summary>
    Dim tSeleccionoAlgo As Boolean = False

    Private Sub frmConsultaUsuariosMaterias_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        Try
            ' The flag check stops an id that was already chosen from being wiped when the form
            ' loses activation.
            If tSeleccionoAlgo = False Then
                Me.Tag = Nothing
            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub frmConsultaUsuariosMaterias_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        Try
            If tSeleccionoAlgo = False Then
                Me.Tag = Nothing
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmConsultaUsuariosMaterias_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' Tag must hold the filter on entry. Nothing converts to 0, and a non-numeric value
            ' throws, which is shown in a message box.
            Me.Vw_Consulta_Grupos_Materias_MaestrosTableAdapter.FillByAsignacion(Me.ConsultasDS.Vw_Consulta_Grupos_Materias_Maestros, CInt(Me.Tag))

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Vw_Consulta_Grupos_Materias_MaestrosUltraGrid_DoubleClickRow(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.DoubleClickRow
        Try
            ' Any error reading the cell is swallowed before the flag is set, which leaves the
            ' form open and Tag unchanged.
            Me.Tag = e.Row.Cells("maestro_asignacion_id").Value
            tSeleccionoAlgo = True
            Me.Close()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Vw_Consulta_Grupos_Materias_MaestrosUltraGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.InitializeLayout
        ' Columns are stretched or shrunk to fill the grid's width.
        Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub Vw_Consulta_Grupos_Materias_MaestrosUltraGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.KeyDown
        ' Each arrow key first leaves edit mode so the move isn't taken by an editor. Left and
        ' Right step cells in tab order. Handled suppresses the grid's default key handling.
        Select Case e.KeyValue
            Case Keys.Up
                Me.Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode, False, False)
                Me.Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.AboveRow, False, False)
                e.Handled = True
                Exit Select
            Case Keys.Down
                Me.Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode, False, False)
                Me.Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.BelowRow, False, False)
                e.Handled = True
                Exit Select
            Case Keys.Left
                Me.Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode, False, False)
                Me.Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.PrevCellByTab, False, False)
                e.Handled = True
                Exit Select
            Case Keys.Right
                Me.Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode, False, False)
                Me.Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.NextCellByTab, False, False)
                e.Handled = True
                Exit Select
            Case Keys.Enter
                Dim filaActiva As Infragistics.Win.UltraWinGrid.UltraGridRow = Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.ActiveRow
                ' A null or filter row is ignored, so Enter in the filter row never returns its
                ' contents as a choice.
                If filaActiva IsNot Nothing AndAlso Not filaActiva.IsFilterRow Then
                    Me.Tag = filaActiva.Cells("maestro_asignacion_id").Value
                    tSeleccionoAlgo = True
                    Me.Close()
                    e.Handled = True
                End If
                Exit Select
            Case Keys.Escape
                ' Escape closes with Tag cleared unless a choice was already stored.
                If tSeleccionoAlgo = False Then
                    Me.Tag = Nothing
                End If
                Me.Close()
                Exit Select
        End Select
    End Sub

    Private Sub frmConsultaUsuariosMaterias_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' The column must exist in band 0; unlike the other handlers, nothing here catches the
        ' error.
        Dim grupo_materia_maestro As Infragistics.Win.UltraWinGrid.UltraGridColumn = Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.DisplayLayout.Bands(0).Columns("maestro_nombre")
        Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.ActiveCell = Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.Rows.FilterRow.Cells(grupo_materia_maestro)
        ' The filter cell is put in edit mode so the user can type a filter straight away, then
        ' the last-cell action runs.
        Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.EnterEditMode, False, False)
        Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.LastCellInBand, False, False)
    End Sub
End Class
