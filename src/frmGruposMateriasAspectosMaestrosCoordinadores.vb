' Lists the groups, subjects and aspects with their assigned teachers, and lets the user open
' grade entry for a row or pick one. Load fills the grid with every row for the ADMINISTRADOR and
' DIRECTOR ACADEMICO profiles, and otherwise only with rows for the current user's code. The
' chosen row's aspecto_mat_id travels through Tag: double-click hands it to a frmNotas dialog, and
' Enter leaves it on this form and closes it. Shown puts the cursor in the filter row so typing
' filters at once. Buttons export the grid to Excel and open the user's own password change.
Imports Infragistics.Win.UltraWinGrid

Public Class frmGruposMateriasAspectosMaestrosCoordinadores
    ''' <summary>
    ''' Set only when Enter picks a row, and read by Escape so that a picked id is not cleared from
    ''' Tag.
    ''' </summary>
    Private tSeleccionoAlgo As Boolean = False

    'Validar si las opciones a las que tiene acceso el usuario
    Public Sub ValidaSeguridad()
        Try
            ' The g_Deja_Eliminar and g_Deja_Agregar flags are read after this call, for each grid
            ' and navigator found directly on the form.
            g_valida_acceso(Me.Name.ToString, appUserPerfil)

            Dim TSBN_Rubros As New BindingNavigator
            Dim Grd_Rubros As New UltraGrid
            For Each ctrl In Me.Controls
                If TypeOf ctrl Is UltraGrid Then
                    Grd_Rubros = CType(ctrl, UltraGrid)
                    If g_Deja_Eliminar = False Then
                    End If
                    If g_Deja_Agregar = False Then
                    End If
                End If
                If TypeOf ctrl Is BindingNavigator Then
                    TSBN_Rubros = CType(ctrl, BindingNavigator)
                    If g_Deja_Eliminar = False Then
                    End If
                    If g_Deja_Agregar = False Then
                    End If
                End If
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmGruposMateriasAspectosMaestrosCoordinadores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Only these two exact profile strings get the unfiltered fill; any other profile goes
            ' through FillByCoordinador with appUserCod.
            If appUserPerfil = "ADMINISTRADOR" Or appUserPerfil = "DIRECTOR ACADEMICO" Then
                Me.Vw_Consulta_Grupos_Materias_Aspectos_Maestros_CoordinacionTableAdapter.Fill(ConsultasDS.Vw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion)
            Else
                Me.Vw_Consulta_Grupos_Materias_Aspectos_Maestros_CoordinacionTableAdapter.FillByCoordinador(ConsultasDS.Vw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion, appUserCod)
            End If


            ValidaSeguridad()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            MsgBox(ex.Message)
            ' The security check and cursor reset are repeated here so a failed fill still applies
            ' permissions and does not leave the wait cursor on.
            ValidaSeguridad()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid_DoubleClickRow(sender As Object, e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.DoubleClickRow
        Try
            ' The check runs before the wait cursor is set, so this early exit leaves the cursor
            ' unchanged.
            If IsDBNull(e.Row.Cells("maestro_nombre").Value) Then
                MsgBox("No se puede ingresar notas, la materia no esta asignada a algún maestro", MsgBoxStyle.Information, "Verifique")
                Exit Sub
            End If

            Me.Cursor = Cursors.WaitCursor

            ' Tag is how frmNotas receives the aspect id. The Using block disposes the dialog once
            ' ShowDialog returns.
            Me.Tag = e.Row.Cells("aspecto_mat_id").Value
            Using tfrmNotas As New frmNotas
                tfrmNotas.Tag = Me.Tag
                tfrmNotas.lblSeccion2.Text = e.Row.Cells("seccion").Value.ToString()
                tfrmNotas.ShowDialog()
            End Using
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.InitializeLayout
        ' Columns are shrunk or widened so all of them fit the grid's visible width.
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid_KeyDown(sender As Object, e As KeyEventArgs) Handles Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.KeyDown
        ' Each arrow key first leaves edit mode, so the key moves between cells rather than the
        ' caret inside an editor. Left and Right follow tab order, so they run on into the next or
        ' previous row. Handled stops the grid's own key handling.
        Select Case e.KeyValue
            Case Keys.Up
                Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.PerformAction(UltraGridAction.ExitEditMode, False, False)
                Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.PerformAction(UltraGridAction.AboveCell, False, False)
                e.Handled = True
            Case Keys.Down
                Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.PerformAction(UltraGridAction.ExitEditMode, False, False)
                Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.PerformAction(UltraGridAction.BelowCell, False, False)
                e.Handled = True
            Case Keys.Right
                Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.PerformAction(UltraGridAction.ExitEditMode, False, False)
                Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.PerformAction(UltraGridAction.NextCellByTab, False, False)
                e.Handled = True
            Case Keys.Left
                Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.PerformAction(UltraGridAction.ExitEditMode, False, False)
                Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.PerformAction(UltraGridAction.PrevCellByTab, False, False)
                e.Handled = True
            Case Keys.Enter
                ' Enter on the filter row, or with no active row, does nothing and leaves the key
                ' unhandled.
                Dim tFila As UltraGridRow = Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.ActiveRow
                If tFila IsNot Nothing AndAlso Not tFila.IsFilterRow Then
                    Tag = tFila.Cells("aspecto_mat_id").Value
                    tSeleccionoAlgo = True

                    Me.Close()
                    e.Handled = True
                End If
            ' Double-click also sets Tag but not the flag, so Escape after a double-click still
            ' clears Tag to Nothing.
            Case Keys.Escape
                If tSeleccionoAlgo = False Then
                    Tag = Nothing
                End If
                Me.Close()
        End Select

    End Sub

    ''' <summary>
    ''' Runs once the form is first displayed. It makes the filter cell of the aspecto_dsc column
    ''' active and enters edit mode, then PrevCell moves the active cell one position back.
    ''' </summary>
    Private Sub frmGruposMateriasAspectosMaestrosCoordinadores_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Dim column As UltraGridColumn
        column = Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.DisplayLayout.Bands(0).Columns("aspecto_dsc")
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.ActiveCell = Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.Rows.FilterRow.Cells(column)
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.PerformAction(UltraGridAction.EnterEditMode, False, False)
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.PerformAction(UltraGridAction.PrevCell, False, False)
    End Sub

    Private Sub btnExportarExcel_Click(sender As Object, e As EventArgs) Handles btnExportarExcel.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim SaveFileDialog1 As New SaveFileDialog
            SaveFileDialog1.Title = "Ingrese el nombre del archivo a generar"
            SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
            ' The dialog's result is not checked. Cancelling leaves FileName empty, so the test
            ' below skips the export.
            SaveFileDialog1.ShowDialog()

            If SaveFileDialog1.FileName <> "" Then
                ' The Excel2007 workbook format matches the .xlsx filter offered in the dialog.
                UltraGridExcelExporter1.Export(Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid, SaveFileDialog1.FileName, Infragistics.Documents.Excel.WorkbookFormat.Excel2007)
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnCambioClave_Click(sender As Object, e As EventArgs) Handles btnCambioClave.Click
        Try
            ' The user form opens in MODIFICAR mode on the logged-in user's code, so only the
            ' current user's own record is edited.
            Dim tfrmUsuarios As New frmUsuariosAddShort
            tfrmUsuarios.lblAccion.Text = "MODIFICAR"
            tfrmUsuarios.lblId.Text = appUserCod
            tfrmUsuarios.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
