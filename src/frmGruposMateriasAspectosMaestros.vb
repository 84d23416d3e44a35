' Lists group, subject and aspect rows for the signed-in user: administrators and academic
' directors load every row, and any other profile loads only rows for its own user code.
' Double-clicking a row opens the grades form for that aspect. Enter stores the row's aspect id in
' Tag, marks a selection and closes the form, while Escape, Deactivate and Leave reset Tag to
' Nothing unless a selection was marked, so after closing, Tag holds either the chosen id or
' Nothing. Buttons export the grid to Excel, change the user's password, open material requests,
' and open planning for the selected assignment.
Imports Infragistics.Win.UltraWinGrid
Public Class frmGruposMateriasAspectosMaestros
    ''' <summary>
    ''' Becomes True only when Enter picks a data row; while it is False, Deactivate, Leave and
    ''' Escape clear Tag.
    ''' </summary>
    Dim tSeleccionoAlgo As Boolean = False

    ''' <summary>
    ''' Runs the shared access check for this form's name and the user's profile, then walks the
    ''' form's direct child controls looking for grids and binding navigators; controls nested
    ''' inside containers are not visited.
    ''' </summary>
    Sub ValidaSeguridad()
        Try
            g_valida_acceso(Me.Name.ToString, appUserPerfil)
            Dim ctrlRecursivoBoton As New BindingNavigator()
            Dim ctrlRecursivo As New Infragistics.Win.UltraWinGrid.UltraGrid
            Dim controlW As Object
            'recorre los controles del formulario
            For Each controlW In Me.Controls

                If TypeOf controlW Is Infragistics.Win.UltraWinGrid.UltraGrid Then

                    ctrlRecursivo = CType(controlW, Infragistics.Win.UltraWinGrid.UltraGrid)

                    If Not g_Deja_Eliminar Then
                    End If

                    If Not g_Deja_Agregar Then
                    End If

                End If

                If TypeOf controlW Is BindingNavigator Then
                    ctrlRecursivoBoton = CType(controlW, BindingNavigator)

                    If Not g_Deja_Eliminar Then
                    End If

                    If Not g_Deja_Agregar Then
                    End If

                End If

            Next


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Clears Tag unless Enter has already picked a row, so losing focus never leaves a stale id
    ''' behind.
    ''' </summary>
    Private Sub frmGruposMateriasAspectosMaestros_Deactivate(sender As Object, e As System.EventArgs) Handles Me.Deactivate

        Try

            If Not tSeleccionoAlgo Then Me.Tag = Nothing

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' For the MAESTRO profile, closing this form ends the whole process with End rather than
    ''' returning to another form.
    ''' </summary>
    Private Sub frmGruposMateriasAspectosMaestros_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If appUserPerfil = "MAESTRO" Then
            End
        End If
    End Sub

    Private Sub frmGruposMateriasAspectosMaestros_Leave(sender As Object, e As System.EventArgs) Handles Me.Leave

        Try

            If Not tSeleccionoAlgo Then Me.Tag = Nothing

        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmGruposMateriasAspectosMaestros_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Only these two profiles load the unfiltered view; every other profile goes through
            ' FillByMaestro with appUserCod.
            If appUserPerfil = "ADMINISTRADOR" Or appUserPerfil = "DIRECTOR ACADEMICO" Then
                Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Grupos_Materias_Aspectos_Maestros)
            Else
                Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosTableAdapter.FillByMaestro(Me.ConsultasDS.Vw_Consulta_Grupos_Materias_Aspectos_Maestros, appUserCod)
            End If

            ' The security walk runs after the fill, and the catch block below repeats it, so the
            ' access check happens even when loading fails.
            ValidaSeguridad()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            MsgBox(ex.Message)
            ValidaSeguridad()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Opening grades requires the modify permission, and a row whose teacher name is DBNull is
    ''' refused because the subject has no teacher assigned.
    ''' </summary>
    Private Sub Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid_DoubleClickRow(sender As Object, e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.DoubleClickRow
        Try
            'validar seguridad para este boton
            If Not g_Deja_Modificar Then Exit Sub

            If IsDBNull(e.Row.Cells("maestro_nombre").Value) Then
                MsgBox("No se puede ingresar notas, la materia no esta asignada a algún maestro", MsgBoxStyle.Information, "Verifique")
                Exit Sub
            End If

            Me.Cursor = Cursors.WaitCursor
            ' The aspect id reaches frmNotas only through Tag; this handler does not set
            ' tSeleccionoAlgo, so it does not count as a selection.
            Me.Tag = e.Row.Cells("aspecto_mat_id").Value

            ' Using disposes the grades dialog once ShowDialog returns.
            Using tForms As New frmNotas
                tForms.Tag = Me.Tag
                tForms.lblSeccion2.Text = e.Row.Cells("seccion").Value.ToString
                tForms.ShowDialog()
            End Using

            Me.Cursor = Cursors.Default

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.InitializeLayout
        Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.KeyDown
        ' Each arrow key first leaves edit mode and then moves the active cell; setting e.Handled
        ' keeps the grid from also running its default key handling.
        Select Case e.KeyValue
            Case Keys.Left 'izquierda
                Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode)
                Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.PrevCell)
                e.Handled = True
            Case Keys.Right 'derecha
                Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode)
                Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.NextCell)
                e.Handled = True
            Case Keys.Up 'arriba
                Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode)
                Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.AboveCell)
                e.Handled = True
            Case Keys.Down 'abajo
                Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode)
                Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.BelowCell)
                e.Handled = True
            Case Keys.Enter
                ' Enter does nothing without an active data row, for example while the filter row
                ' that Shown activates still has focus.
                If Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.ActiveRow Is Nothing OrElse Not Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.ActiveRow.IsDataRow Then Exit Sub
                Me.Tag = Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.ActiveRow.Cells("aspecto_mat_id").Value
                ' The flag is set before Close so the Deactivate and Leave handlers that fire
                ' during closing keep the chosen id in Tag.
                tSeleccionoAlgo = True
                Close()
                e.Handled = True
            Case Keys.Escape
                ' Escape keeps an id that was already picked and otherwise clears Tag before
                ' closing.
                If Not tSeleccionoAlgo Then Me.Tag = Nothing
                Close()

        End Select
    End Sub

    Private Sub frmGruposMateriasAspectosMaestros_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        ' Activates the filter row's aspecto_dsc cell and enters edit mode, then tabs once, so the
        ' focused filter cell becomes the one after aspecto_dsc and typing filters straight away.
        Dim column As Infragistics.Win.UltraWinGrid.UltraGridColumn = Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.DisplayLayout.Bands(0).Columns("aspecto_dsc")
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.ActiveCell = Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.Rows.FilterRow.Cells(column)
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.EnterEditMode)
        Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.NextCellByTab)
    End Sub

    Private Sub btnExportarExcel_Click(sender As Object, e As EventArgs) Handles btnExportarExcel.Click

        '--------------------------------------------------------
        'exporta a excel el contenido del grid
        '--------------------------------------------------------

        Try
            Me.Cursor = Cursors.WaitCursor

            'captura ruta
            Dim SaveFileDialog1 As New SaveFileDialog
            SaveFileDialog1.Title = "Ingrese el nombre del archivo a generar"
            SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
            ' The dialog result is not checked; cancelling leaves FileName empty, and the test
            ' below then skips the export.
            SaveFileDialog1.ShowDialog()

            'exporta a la ruta seleccionada
            If Not SaveFileDialog1.FileName = "" Then
                ' The Excel2007 workbook format matches the .xlsx extension in the filter above.
                Me.UltraGridExcelExporter1.Export(Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid, SaveFileDialog1.FileName, Infragistics.Documents.Excel.WorkbookFormat.Excel2007)
            End If
            Me.Cursor = Cursors.Default
            '----------------------------------------------------------------

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnCambioClave_Click(sender As Object, e As EventArgs) Handles btnCambioClave.Click
        Try
            ' Opens the short user form in MODIFICAR mode for the current user's own code.
            Dim tForma As New frmUsuariosAddShort
            tForma.lblAccion.Text = "MODIFICAR"
            tForma.lblId.Text = appUserCod
            tForma.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnSolicitudMaterial_Click(sender As Object, e As EventArgs) Handles btnSolicitudMaterial.Click
        Try
            Dim tForma As New frmMaterialesSolicitudes
            tForma.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnPlanificacion_Click(sender As Object, e As EventArgs) Handles btnPlanificacion.Click

        Try
            Dim vfrmGruposMateriasAspectosMaestrosPlanificaciones As frmGruposMateriasAspectosMaestrosPlanificaciones

            Dim vValor As String = Nothing

            Try

                ' This check reads Selected.Rows, not ActiveRow, so a row that is only active
                ' without being selected is rejected here.
                If Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.Selected.Rows.Count = 0 Then
                    MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If


                Dim vid As Integer = 0
                ' Only the first selected row is used, and its asignacion_id is held as a String.
                vValor = Me.Vw_Consulta_Grupos_Materias_Aspectos_MaestrosUltraGrid.Selected.Rows(0).Cells("asignacion_id").Value


                ' The id must be numeric, for example "15", before the planning form is opened.
                If IsNumeric(vValor) Then

                    vfrmGruposMateriasAspectosMaestrosPlanificaciones = New frmGruposMateriasAspectosMaestrosPlanificaciones
                    ' The planning form receives the assignment id through its Tag, as a string.
                    vfrmGruposMateriasAspectosMaestrosPlanificaciones.Tag = vValor
                    vfrmGruposMateriasAspectosMaestrosPlanificaciones.ShowDialog()

                Else
                    MsgBox("Al parecer esta ingresando un valor inválido", MsgBoxStyle.Information)
                    Exit Sub
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

End Class
