''' <summary>
''' A student lookup form: it fills a grid from the distinct-students view, lets the user filter and
''' pick a row by keyboard or double click, and closes with the chosen row's alumno_id in Me.Tag.
''' The flag tSeleccionoAlgo records that a pick was made. The Deactivate and Leave handlers, and
''' the Escape key, clear Tag only while the flag is False, so a chosen id survives the events
''' raised while the form closes. On Shown, the caret is placed in the filter row's surname cell.
''' After closing, Tag holds the id, or Nothing if no row was picked.
''' </summary>
Public Class frmConsultaAlumnosDistinct
    ''' <summary>
    ''' Set True only by Enter on a data row or by a double click, and never reset.
    ''' </summary>
    Private tSeleccionoAlgo As Boolean = False

    Private Sub frmConsultaAlumnosDistinct_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        Try
            ' Deactivate also fires during Close, so without this check a freshly chosen id would
            ' be wiped.
            If tSeleccionoAlgo = False Then
                Me.Tag = Nothing
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmConsultaAlumnosDistinct_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Each arrow key first exits edit mode, so the move acts on the grid's rows or cells
        ' rather than on the text in the active editor.
        Select Case e.KeyValue
            Case Keys.Up
                Me.AlumnosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode, False, False)
                Me.AlumnosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.PrevRow, False, False)
                e.Handled = True
            Case Keys.Down
                Me.AlumnosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode, False, False)
                Me.AlumnosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.NextRow, False, False)
                e.Handled = True
            Case Keys.Right
                Me.AlumnosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode, False, False)
                Me.AlumnosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.NextCellByTab, False, False)
                e.Handled = True
            Case Keys.Left
                Me.AlumnosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode, False, False)
                Me.AlumnosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.PrevCellByTab, False, False)
                e.Handled = True
            Case Keys.Enter
                ' Enter on the filter row, or with no active row, returns nothing and keeps the
                ' form open, so pressing Enter while typing a filter does not pick a row.
                If Me.AlumnosUltraGrid.ActiveRow IsNot Nothing AndAlso Not Me.AlumnosUltraGrid.ActiveRow.IsFilterRow Then
                Me.Tag = Me.AlumnosUltraGrid.ActiveRow.Cells("alumno_id").Value
                tSeleccionoAlgo = True
                Me.Close()
                e.Handled = True
                End If
            Case Keys.Escape
                ' Escape keeps an id that was already chosen and clears Tag otherwise; the form
                ' closes in both cases.
                If tSeleccionoAlgo = False Then
                    Me.Tag = Nothing
                End If
                Me.Close()
        End Select
    End Sub

    Private Sub frmConsultaAlumnosDistinct_Leave(sender As Object, e As EventArgs) Handles Me.Leave
        Try
            If tSeleccionoAlgo = False Then
                Me.Tag = Nothing
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmConsultaAlumnosDistinct_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' If the fill fails, the error is shown in a message box and the form still opens.
            Me.Vw_Consulta_Alumnos_DistinctTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Alumnos_Distinct)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub AlumnosUltraGrid_DoubleClickRow(sender As Object, e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles AlumnosUltraGrid.DoubleClickRow
        Try
            ' The flag is set before Close so that the Deactivate and Leave handlers keep this Tag
            ' value.
            tSeleccionoAlgo = True
            Me.Tag = e.Row.Cells("alumno_id").Value
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub AlumnosUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles AlumnosUltraGrid.InitializeLayout
        ' Columns are stretched or shrunk to fill the grid's width.
        AlumnosUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub frmConsultaAlumnosDistinct_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Dim tcolumn As Infragistics.Win.UltraWinGrid.UltraGridColumn = AlumnosUltraGrid.DisplayLayout.Bands(0).Columns("alumno_apellidos")
        ' The filter row's surname cell becomes active. The two edit actions leave it in edit
        ' mode, so typing filters by surname straight away.
        Me.AlumnosUltraGrid.ActiveCell = Me.AlumnosUltraGrid.Rows.FilterRow.Cells(tcolumn)
        Me.AlumnosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ToggleEditMode, False, False)
        Me.AlumnosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.EnterEditMode, False, False)
    End Sub
End Class
