''' <summary>
''' Shows and edits the rows of Alumnos_Notas for one aspecto_mat_id, taken as the numeric value of
''' the form's Tag, together with one group and one section. On load it fills the lookup tables and
''' sets the active period. It then reads the subject, cycle, aspect and group from a view, runs
''' sp_alumno_notas_inserta when HayNotas counts no rows, and loads the grid. The selected period
''' and aspect decide which P&lt;n&gt;_N1 to P&lt;n&gt;_N10 and P&lt;n&gt;_Observaciones columns are
''' visible, and the period status and user profile decide whether the grid is editable. Cell values
''' are checked against 0 to 100 and written back through TableAdapterManager after each row and on
''' Save, and the buttons pass the current selection to other forms through labels, Tag and global
''' variables.
''' </summary>
Public Class frmNotas
    Dim tCelda As String = Nothing
    ''' <summary>
    ''' Index of the row holding the last cell the user changed, set by CellChange and compared with
    ''' the last row index in KeyPress.
    ''' </summary>
    Dim trow As Integer = 0
    ''' <summary>
    ''' Counts Enter presses made while trow is the last row. KeyPress uses it as a cell index in
    ''' the first row and compares it with the column count.
    ''' </summary>
    Dim tCeldan As Integer = 0
    ''' <summary>
    ''' One connection is shared by HayNotas, CargarDatos, frmNotas_Load and
    ''' ListaPeriodos_ValueChanged. Each opens it only when it is Closed and closes it again after
    ''' its command.
    ''' </summary>
    Dim sqlConnection1 As New System.Data.SqlClient.SqlConnection(My.Settings.garsazaCS)

    ''' <summary>
    ''' Returns True when the view has at least one row matching the aspect in Tag and the current
    ''' subject, group, aspect and section combo values. The combos must already be set, which is
    ''' why frmNotas_Load calls CargarDatos and sets ListaSecciones before calling this. On any
    ''' error it shows the message and returns False.
    ''' </summary>
    Public Function HayNotas() As Boolean
        Dim res As Boolean = False
        Try
            If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()
            Dim cmd As New SqlClient.SqlCommand("select count(1) as Cuantos from Vw_Consulta_Grupos_Notas " &
                                                "where aspecto_mat_id = " & Val(Me.Tag) &
                                                " and materia_id = @materia_id" &
                                                " and grupo_id = @grupo_id" &
                                                " and aspecto_id = @aspecto_id" &
                                                " and seccion = @seccion", sqlConnection1)
            cmd.Parameters.AddWithValue("@materia_id", ListaMaterias.Value)
            cmd.Parameters.AddWithValue("@grupo_id", ListaGrupos.Value)
            cmd.Parameters.AddWithValue("@aspecto_id", ListaAspectos.Value)
            cmd.Parameters.AddWithValue("@seccion", ListaSecciones.Value)
            Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
            Do While dr.Read
                ' The count is converted to Boolean, so 0 gives False and any nonzero count, for
                ' example 3, gives True.
                res = IIf(IsDBNull(dr(0)), Nothing, dr(0))
            Loop
            sqlConnection1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return res
    End Function

    ''' <summary>
    ''' Sets the subject, cycle, aspect and group combos from the view row for aspecto_mat_id =
    ''' Val(Tag). If several rows match, the last one read wins. If none match, the combos keep
    ''' their current values.
    ''' </summary>
    Public Sub CargarDatos()
        Try
            If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()
            Dim cmd As New SqlClient.SqlCommand("select aspecto_mat_id, asignacion_id, grupo_id, grupo_dsc, aspecto_id, aspecto_dsc, valor_zona_p1, valor_zona_p2, valor_zona_p3, valor_zona_p4, estatus_id, estatus_dsc, ciclo_id, ciclo_dsc, colegio_id, materia_id, materia_dsc from Vw_Consulta_Grupos_Materias_Aspectos where aspecto_mat_id = " & Val(Me.Tag), sqlConnection1)
            Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
            Do While dr.Read
                ' Columns are read by ordinal in the order of the SELECT list: 15 is materia_id,
                ' 12 is ciclo_id, 4 is aspecto_id and 2 is grupo_id. Reordering the SELECT list
                ' changes what lands in each combo.
                ListaMaterias.Value = IIf(IsDBNull(dr(15)), Nothing, dr(15))
                ListaCiclos.Value = IIf(IsDBNull(dr(12)), Nothing, dr(12))
                ListaAspectos.Value = IIf(IsDBNull(dr(4)), Nothing, dr(4))
                ListaGrupos.Value = IIf(IsDBNull(dr(2)), Nothing, dr(2))
            Loop
            sqlConnection1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves every pending change in ControlAcademicoDS. It then maps database errors to user
    ''' messages by text: a message containing DUPLICATE is shown as an existing record, and one
    ''' containing REFERENCE is shown as a reference restriction. Any other message is shown as is.
    ''' </summary>
    Private Sub Alumnos_NotasBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles Alumnos_NotasBindingNavigatorSaveItem.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The grid pushes its own cell edits first, so the pending binding-source edit
            ' cancelled after it holds none of them. Then EndEdit closes the row and UpdateAll
            ' writes inserts, then updates, then deletes.
            Me.Alumnos_NotasUltraGrid.UpdateData()
            Me.Alumnos_NotasBindingSource.CancelEdit()
            Me.Validate()
            Me.Alumnos_NotasBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.ControlAcademicoDS)
            MsgBox("¡Datos Guardados!", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Mensaje Sistema")
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' The cursor is reset here as well as after a successful save, so a failure does not
            ' leave the wait cursor showing.
            Me.Cursor = Cursors.Default
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe",
                       MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation,
                       "VERIFIQUE")
            Else
                If ex.Message.ToString.ToUpper.Contains("REFERENCE") Then
                    MsgBox("Ese registro tiene algúna restricción por referencia",
                           MsgBoxStyle.OkOnly + MsgBoxStyle.Critical,
                           "Error al Guardar, consulte soporte técnico")
                Else
                    MsgBox(ex.Message)
                End If
            End If
        End Try

    End Sub

    Private Sub frmNotas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The lookup tables are filled before any combo value is assigned, so the values set
            ' below can be matched against loaded lists.
            Me.Vw_Consulta_Alumnos_InscripcionesTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Alumnos_Inscripciones)
            Me.Soporte_Periodos_AcademicosTableAdapter.Fill(Me.SoporteDS.Soporte_Periodos_Academicos)
            Me.CiclosTableAdapter.Fill(Me.ConfiguracionGeneralDS.Ciclos)
            Me.GruposTableAdapter.Fill(Me.ConfiguracionGeneralDS.Grupos)
            Me.MateriasTableAdapter.Fill(Me.ConfiguracionGeneralDS.Materias)
            Me.Aspectos_EvaluacionTableAdapter.Fill(Me.ConfiguracionGeneralDS.Aspectos_Evaluacion)
            Me.EstatusTableAdapter.Fill(Me.SoporteDS.Estatus)
            Me.Soporte_SeccionesTableAdapter.Fill(Me.SoporteDS.Soporte_Secciones)
            Me.Soporte_Observaciones_AcademicasTableAdapter.Fill(Me.SoporteDS.Soporte_Observaciones_Academicas)
            ' Setting the period raises ListaPeriodos_ValueChanged, which hides every period
            ' column and sets AllowUpdate from the period status and profile. This runs before CargarDatos, so
            ' the aspect is not chosen yet at that point and the non-conduct branch there shows N1
            ' to N10.
            ListaPeriodos.Value = g_periodo_activo

            ' The order matters here: CargarDatos sets subject, group and aspect; the section
            ' comes from lblSeccion2, which must already hold text; and only then can HayNotas
            ' filter on all four.
            CargarDatos()
            ListaSecciones.Value = lblSeccion2.Text
            ' The stored procedure runs only when HayNotas finds no rows for this aspect, group
            ' and section. FillByAspecto then loads using those same three values.
            If HayNotas() = False Then
                If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()
                Dim cmd As New SqlClient.SqlCommand
                cmd.Connection = sqlConnection1
                cmd.CommandText = "sp_alumno_notas_inserta"
                cmd.CommandType = CommandType.StoredProcedure
                cmd.Parameters.Clear()
                cmd.Parameters.Add("@aspecto_mat_id", SqlDbType.Decimal)
                cmd.Parameters.Add("@grupo_id", SqlDbType.Int)
                cmd.Parameters.Add("@seccion", SqlDbType.Char)
                cmd.Parameters("@aspecto_mat_id").Value = Val(Me.Tag)
                cmd.Parameters("@grupo_id").Value = ListaGrupos.Value
                cmd.Parameters("@seccion").Value = ListaSecciones.Value
                cmd.ExecuteNonQuery()
                sqlConnection1.Close()
            End If
            Me.Alumnos_NotasTableAdapter.FillByAspecto(Me.ControlAcademicoDS.Alumnos_Notas, Val(Me.Tag), ListaGrupos.Value, ListaSecciones.Value)
            Dim tCelda As String = Nothing
            Dim i As Integer
            ' N1 is not touched in the conduct branch, so it keeps the visibility that
            ' ListaPeriodos_ValueChanged gave it. Column keys follow P<period>_N<i>, so period 2
            ' with i = 3 gives P2_N3. A period value with no matching column raises an error,
            ' which the catch reports.
            If ListaAspectos.Text.ToUpper = "CONDUCTA" Then
                For i = 2 To 10
                    tCelda = "P" & ListaPeriodos.Value.ToString & "_N" & i
                    Me.Alumnos_NotasUltraGrid.Rows.Band.Columns(tCelda).Hidden = True
                Next
                tCelda = "P" & ListaPeriodos.Value.ToString & "_Observaciones"
                Me.Alumnos_NotasUltraGrid.Rows.Band.Columns(tCelda).Hidden = False
            Else
                For i = 1 To 10
                    tCelda = "P" & ListaPeriodos.Value.ToString & "_N" & i
                    Me.Alumnos_NotasUltraGrid.Rows.Band.Columns(tCelda).Hidden = False
                Next
            End If
            ' This runs after the period is set; ListaPeriodos_ValueChanged writes
            ' AllowUpdate from the period status and this same profile check.
            If appUserPerfil = "COORDINADOR" Or appUserPerfil = "DIRECTOR ACADEMICO" Then
                Me.Alumnos_NotasUltraGrid.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Each committed row is written to the database right away. The row is already committed when
    ''' this runs, so the CancelEdit ahead of UpdateData drops none of its values.
    ''' </summary>
    Private Sub Alumnos_NotasUltraGrid_AfterRowUpdate(sender As Object, e As Infragistics.Win.UltraWinGrid.RowEventArgs) Handles Alumnos_NotasUltraGrid.AfterRowUpdate
        ' UpdateAll sends every pending change in ControlAcademicoDS, not only this row. Errors
        ' are shown raw, without the DUPLICATE and REFERENCE mapping used by Save.
        Try

            Me.Alumnos_NotasBindingSource.CancelEdit()
            Me.Alumnos_NotasUltraGrid.UpdateData()
            Me.Validate()
            Me.Alumnos_NotasBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.ControlAcademicoDS)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Every edited column goes through this check. Val takes the leading number, so 100 and 0 pass
    ''' while 101 and -1 cancel the edit. Text with no leading digits gives 0 and passes. DBNull
    ''' skips the check, so a cell can be cleared. Any error in the check is swallowed and the edit
    ''' goes through.
    ''' </summary>
    Private Sub Alumnos_NotasUltraGrid_BeforeCellUpdate(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeCellUpdateEventArgs) Handles Alumnos_NotasUltraGrid.BeforeCellUpdate
        Try
            If IsDBNull(e.NewValue) = False Then
                If Val(e.NewValue) > 100 Or Val(e.NewValue) < 0 Then
                    MsgBox("Dato Invalido", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Verifique la nota ingresada")
                    e.Cancel = True
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Alumnos_NotasUltraGrid_CellChange(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles Alumnos_NotasUltraGrid.CellChange
        ' Only an actual cell change updates trow, so pressing Enter without editing leaves the
        ' previous row index in place.
        trow = e.Cell.Row.Index
    End Sub

    ''' <summary>
    ''' The row's inscripcion_id and aspecto_mat_id and the clicked column key are stored in globals
    ''' before ShowDialog, so they are already set for the whole modal session of the response form.
    ''' </summary>
    Private Sub Alumnos_NotasUltraGrid_ClickCellButton(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles Alumnos_NotasUltraGrid.ClickCellButton
        Try
            Dim campo As String = Nothing
            campo = e.Cell.Column.Key.ToString
            Dim notasTareasAddText As frmNotasTareasAddShortRespuesta
            notasTareasAddText = New frmNotasTareasAddShortRespuesta
            g_inscripcion_id = e.Cell.Row.Cells("inscripcion_id").Value
            g_aspecto_mat_id = e.Cell.Row.Cells("aspecto_mat_id").Value
            g_clave = campo
            notasTareasAddText.lblAccion.Text = "ACTUALIZAR"
            notasTareasAddText.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Alumnos_NotasUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Alumnos_NotasUltraGrid.InitializeLayout
        ' ResizeAllColumns fits all visible columns to the grid width, so showing or hiding period
        ' columns changes the widths of the others.
        Me.Alumnos_NotasUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub Alumnos_NotasUltraGrid_InitializeRow(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles Alumnos_NotasUltraGrid.InitializeRow
        Try
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Enter ends editing and tabs to the next cell. When trow is the last row, focus wraps to the
    ''' first row at cell index tCeldan. Once tCeldan equals the column count, focus goes to cell 8
    ''' instead, and then one more tab is done. For example, with 12 columns the twelfth Enter on
    ''' the last row lands on cell 8 of the first row and tabs from there.
    ''' </summary>
    Private Sub Alumnos_NotasUltraGrid_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Alumnos_NotasUltraGrid.KeyPress
        On Error GoTo errHand
        If e.KeyChar = ControlChars.Cr Then
            'Detecta que se oprime el Enter
            Me.Alumnos_NotasUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode, False, False)
            Me.Alumnos_NotasUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.NextCellByTab)

            If Me.Alumnos_NotasUltraGrid.Rows.Count - 1 = trow Then
                tCeldan += 1
                If Me.Alumnos_NotasUltraGrid.Rows.Band.Columns.Count = tCeldan Then
                    Me.Alumnos_NotasUltraGrid.ActiveCell = Me.Alumnos_NotasUltraGrid.GetRow(Infragistics.Win.UltraWinGrid.ChildRow.First).Cells(8)
                    Me.Alumnos_NotasUltraGrid.Focus()
                    Me.Alumnos_NotasUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.NextCellByTab, False, False)
                Else
                    Me.Alumnos_NotasUltraGrid.ActiveCell = Me.Alumnos_NotasUltraGrid.GetRow(Infragistics.Win.UltraWinGrid.ChildRow.First).Cells(tCeldan)
                    Me.Alumnos_NotasUltraGrid.Focus()
                    Me.Alumnos_NotasUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.NextCellByTab, False, False)
                End If
            End If

        End If
        Exit Sub
errHand:
        ' On Error routes any failure in the navigation above to this message instead of raising
        ' it out of the key handler.
        MsgBox("Ha ocurrido el siguiente error:" & Err.Description, MsgBoxStyle.Critical, "Consulte su soporte técnico")

    End Sub

    Private Sub btnExportar_Click(sender As Object, e As EventArgs) Handles btnExportar.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim dlg As New SaveFileDialog()
            dlg.Title = "Ingrese el nombre del archivo a generar"
            dlg.Filter = "Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
            dlg.ShowDialog()
            ' A cancelled dialog leaves FileName empty, so no export happens. The Excel2007 format
            ' writes an xlsx workbook, which matches the first filter.
            If dlg.FileName <> "" Then
                UltraGridExcelExporter1.Export(Me.Alumnos_NotasUltraGrid, dlg.FileName, Infragistics.Documents.Excel.WorkbookFormat.Excel2007)
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Only display texts are passed, through the labels of the modal form, not the ids of the
    ''' current selection.
    ''' </summary>
    Private Sub btnConsultaNotasAspectos_Click(sender As Object, e As EventArgs) Handles btnConsultaNotasAspectos.Click
        Try

            Dim wfrmConsultaNotasDetalleAspectos As frmConsultaNotasDetalleAspectos
            wfrmConsultaNotasDetalleAspectos = New frmConsultaNotasDetalleAspectos
            wfrmConsultaNotasDetalleAspectos.lblCiclo.Text = ListaCiclos.Text
            wfrmConsultaNotasDetalleAspectos.lblMateria.Text = ListaMaterias.Text
            wfrmConsultaNotasDetalleAspectos.lblGrupo.Text = ListaGrupos.Text
            wfrmConsultaNotasDetalleAspectos.lblSeccion.Text = ListaSecciones.Text
            wfrmConsultaNotasDetalleAspectos.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Only display texts are passed, through the labels of the modal form, not the ids of the
    ''' current selection.
    ''' </summary>
    Private Sub btnConsultaNotaAnual_Click(sender As Object, e As EventArgs) Handles btnConsultaNotaAnual.Click
        Try

            Dim wFrmConsultaNotasMaterias As frmConsultaNotasMaterias
            wFrmConsultaNotasMaterias = New frmConsultaNotasMaterias
            wFrmConsultaNotasMaterias.lblCiclo.Text = ListaCiclos.Text
            wFrmConsultaNotasMaterias.lblMateria.Text = ListaMaterias.Text
            wFrmConsultaNotasMaterias.lblGrupo.Text = ListaGrupos.Text
            wFrmConsultaNotasMaterias.lblSeccion.Text = ListaSecciones.Text
            wFrmConsultaNotasMaterias.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Hides all 44 period columns, P1 to P4 with N1 to N10 and Observaciones, then shows only
    ''' those of the selected period. Conduct shows N1 and Observaciones, and any other aspect shows
    ''' N1 to N10 without Observaciones. In between, it reads the period status to decide whether
    ''' the grid is editable.
    ''' </summary>
    Private Sub ListaPeriodos_ValueChanged(sender As Object, e As EventArgs) Handles ListaPeriodos.ValueChanged
        Try
            Dim tCelda As String = Nothing
            Dim cmd As System.Data.SqlClient.SqlCommand
            Dim tEdo As String = Nothing
            For i = 1 To 10
                tCelda = "P1_N" & i
                Me.Alumnos_NotasUltraGrid.Rows.Band.Columns(tCelda).Hidden = True
            Next
            tCelda = "P1_Observaciones"
            Me.Alumnos_NotasUltraGrid.Rows.Band.Columns(tCelda).Hidden = True
            For i = 1 To 10
                tCelda = "P2_N" & i
                Me.Alumnos_NotasUltraGrid.Rows.Band.Columns(tCelda).Hidden = True
            Next
            tCelda = "P2_Observaciones"
            Me.Alumnos_NotasUltraGrid.Rows.Band.Columns(tCelda).Hidden = True
            For i = 1 To 10
                tCelda = "P3_N" & i
                Me.Alumnos_NotasUltraGrid.Rows.Band.Columns(tCelda).Hidden = True
            Next
            tCelda = "P3_Observaciones"
            Me.Alumnos_NotasUltraGrid.Rows.Band.Columns(tCelda).Hidden = True
            For i = 1 To 10
                tCelda = "P4_N" & i
                Me.Alumnos_NotasUltraGrid.Rows.Band.Columns(tCelda).Hidden = True
            Next
            tCelda = "P4_Observaciones"
            Me.Alumnos_NotasUltraGrid.Rows.Band.Columns(tCelda).Hidden = True

            cmd = New SqlClient.SqlCommand
            tEdo = Nothing
            ' The period's estatus_id is looked up by the selected value. When no period row
            ' exists, ExecuteScalar returns Nothing, which is not DBNull, so tEdo stays Nothing.
            cmd.CommandText = "SELECT estatus_id FROM Soporte_Periodos_Academicos " &
                                            "WHERE periodo_id = @periodo_id"
            cmd.Parameters.AddWithValue("@periodo_id", ListaPeriodos.Value)
            cmd.Connection = sqlConnection1
            If cmd.Connection.State = ConnectionState.Closed Then cmd.Connection.Open()
            cmd.CommandType = CommandType.Text
            tEdo = IIf(IsDBNull(cmd.ExecuteScalar), Nothing, cmd.ExecuteScalar)
            cmd.Connection.Close()
            ' A period with status IN is read-only, as is the grid for a coordinator or academic
            ' director. Otherwise any status, including none found, makes the grid editable.
            If tEdo = "IN" Or appUserPerfil = "COORDINADOR" Or appUserPerfil = "DIRECTOR ACADEMICO" Then
                Me.Alumnos_NotasUltraGrid.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
            Else
                Me.Alumnos_NotasUltraGrid.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.True
            End If
            If ListaAspectos.Text.ToUpper = "CONDUCTA" Then
                For i = 2 To 10
                    tCelda = "P" & ListaPeriodos.Value.ToString & "_N" & i
                    Me.Alumnos_NotasUltraGrid.Rows.Band.Columns(tCelda).Hidden = True
                Next
                tCelda = "P" & ListaPeriodos.Value.ToString & "_N1"
                Me.Alumnos_NotasUltraGrid.Rows.Band.Columns(tCelda).Hidden = False
                tCelda = "P" & ListaPeriodos.Value.ToString & "_Observaciones"
                Me.Alumnos_NotasUltraGrid.Rows.Band.Columns(tCelda).Hidden = False
            Else
                For i = 1 To 10
                    tCelda = "P" & ListaPeriodos.Value.ToString & "_N" & i
                    Me.Alumnos_NotasUltraGrid.Rows.Band.Columns(tCelda).Hidden = False
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rereads the header combos and reloads the grid rows. Unlike load, it neither sets the period
    ''' nor runs the insert procedure when no rows exist.
    ''' </summary>
    Private Sub btnActualizar_Click(sender As Object, e As EventArgs) Handles btnActualizar.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            CargarDatos()
            Me.Alumnos_NotasTableAdapter.FillByAspecto(Me.ControlAcademicoDS.Alumnos_Notas, Val(Me.Tag), ListaGrupos.Value, ListaSecciones.Value)
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The aspect id goes to the new form's Tag, while the group id, section text and group
    ''' description go through globals set before ShowDialog.
    ''' </summary>
    Private Sub btnTareas_Click(sender As Object, e As EventArgs) Handles btnTareas.Click
        Try
            Dim frmNotasTareasEnvio As frmNotasTareas
            frmNotasTareasEnvio = New frmNotasTareas
            frmNotasTareasEnvio.Tag = Val(Me.Tag)

            g_grupo_id = ListaGrupos.Value
            g_seccion = ListaSecciones.Text

            g_grupo_dsc = ListaGrupos.Text
            frmNotasTareasEnvio.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same hand-off as btnTareas_Click, plus the selected period in g_periodo_seleccionado.
    ''' </summary>
    Private Sub btnTareasEntregadas_Click(sender As Object, e As EventArgs) Handles btnTareasEntregadas.Click
        Try
            Dim frmNotasTareasConsulta As frmNotasTareasEntregadas
            frmNotasTareasConsulta = New frmNotasTareasEntregadas
            frmNotasTareasConsulta.Tag = Val(Me.Tag)

            g_periodo_seleccionado = ListaPeriodos.Value
            g_grupo_id = ListaGrupos.Value
            g_seccion = ListaSecciones.Text

            g_grupo_dsc = ListaGrupos.Text
            frmNotasTareasConsulta.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
