''' <summary>
''' A lookup dialog that lists users from a dataset view in a grid and returns the chosen row's
''' maestro_id through Me.Tag. On Shown, the focus goes to the maestro_nombre cell of the filter row
''' in edit mode, so typing filters the list right away. A double-click or Enter on a data row
''' stores the id, sets tSeleccionoAlgo and closes the form. Escape, Deactivate or Leave with
''' nothing picked reset Tag to Nothing, so the caller reads Tag after the dialog closes and treats
''' Nothing as cancelled.
''' </summary>
Public Class frmConsultaUsuarios
    ''' <summary>
    ''' Must be True before Close is called: Deactivate and Leave can fire while the form closes,
    ''' and this flag stops them from erasing the Tag just set.
    ''' </summary>
    Dim tSeleccionoAlgo As Boolean = False

    Private Sub frmConsultaUsuarios_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        Try
            ' Leaving the dialog without a choice makes Tag Nothing, so a stale value is never
            ' returned.
            If Not tSeleccionoAlgo Then Me.Tag = Nothing
        Catch ex As Exception

        End Try
    End Sub
    Private Sub frmConsultaUsuarios_Leave(sender As Object, e As EventArgs) Handles Me.Leave
        Try
            If Not tSeleccionoAlgo Then Me.Tag = Nothing
        Catch ex As Exception

        End Try
    End Sub
    Private Sub frmConsultaUsuarios_Load(sender As Object, e As EventArgs) Handles Me.Load

        Try
            ' Fills the view table bound to the grid; on failure the message is shown and the grid
            ' stays empty.
            Me.Vw_Consulta_UsuariosTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Usuarios)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub Vw_Consulta_UsuariosUltraGrid_DoubleClickRow(sender As Object, e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles Vw_Consulta_UsuariosUltraGrid.DoubleClickRow
        Try
            ' Order matters: Tag, then flag, then Close, so the closing events see the selection.
            Me.Tag = e.Row.Cells("maestro_id").Value
            tSeleccionoAlgo = True
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Vw_Consulta_UsuariosUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Vw_Consulta_UsuariosUltraGrid.InitializeLayout
        ' Columns shrink or grow to fit the grid width, so there is no horizontal scrolling.
        Vw_Consulta_UsuariosUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub
    Private Sub Vw_Consulta_UsuariosUltraGrid_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Vw_Consulta_UsuariosUltraGrid.KeyDown
        ' Each arrow key first leaves edit mode so the key moves between cells instead of the
        ' caret inside a cell's text.
        Select Case e.KeyValue
            Case Keys.Up
                Vw_Consulta_UsuariosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode, False, False)
                Me.Vw_Consulta_UsuariosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.AboveCell, False, False)
                e.Handled = True
            Case Keys.Down
                Vw_Consulta_UsuariosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode, False, False)
                Me.Vw_Consulta_UsuariosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.BelowCell, False, False)
                e.Handled = True
            Case Keys.Right
                Vw_Consulta_UsuariosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode, False, False)
                Me.Vw_Consulta_UsuariosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.NextCellByTab, False, False)
                e.Handled = True
            Case Keys.Left
                Vw_Consulta_UsuariosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode, False, False)
                Me.Vw_Consulta_UsuariosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.PrevCellByTab, False, False)
                e.Handled = True
            Case Keys.Enter
                Dim _Fila As Infragistics.Win.UltraWinGrid.UltraGridRow = Vw_Consulta_UsuariosUltraGrid.ActiveRow
                ' The filter row holds criteria, not a user, so Enter there selects nothing and is
                ' not marked handled.
                If _Fila IsNot Nothing AndAlso Not _Fila.IsFilterRow Then
                    Me.Tag = _Fila.Cells("maestro_id").Value
                    tSeleccionoAlgo = True
                    Me.Close()
                    e.Handled = True
                End If
            Case Keys.Escape
                ' Escape closes whether or not the key is handled; a prior selection, if any,
                ' keeps its Tag.
                If tSeleccionoAlgo = False Then Me.Tag = Nothing
                Me.Close()
        End Select
    End Sub
    Private Sub frmConsultaUsuarios_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        Dim _Columna As Infragistics.Win.UltraWinGrid.UltraGridColumn
        _Columna = Me.Vw_Consulta_UsuariosUltraGrid.DisplayLayout.Bands(0).Columns("maestro_nombre")

        ' Puts the active cell in the filter row's name column.
        Me.Vw_Consulta_UsuariosUltraGrid.ActiveCell = Me.Vw_Consulta_UsuariosUltraGrid.Rows.FilterRow.Cells(_Columna)
        Me.Vw_Consulta_UsuariosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.EnterEditMode, False, False)
        Me.Vw_Consulta_UsuariosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.DataAreaFirstRow, False, False)
    End Sub
End Class
