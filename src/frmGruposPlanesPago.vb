' Lists payment plans by group from a query view and lets the user add, edit, delete and export
' them. On open, the list is filled with the group that has the lowest grupo_id in the active
' cycle. Every change refills the same view table through FillByGrupo: adding and deleting return
' to that first group, editing reloads the edited row's group, and the filter button loads the
' group returned by the selection dialog. One SqlConnection field is shared by the group lookup
' and the delete loop; each opens it only when closed and closes it afterwards. After loading, the
' permission flags disable add, delete and update on the grid and navigator.
Imports System.Data.SqlClient
Public Class frmGruposPlanesPago
    ''' <summary>
    ''' Shared by DevuelvePrimerGrupoCicloActivo and btnEliminar_Click; both check State before
    ''' opening, so neither relies on the other having left it open.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)

    ''' <summary>
    ''' Returns the lowest grupo_id of g_ciclo_activo, e.g. groups 7, 3 and 9 give 3. It returns 0
    ''' when the cycle has no groups, when the id is null, or when anything throws, because the
    ''' Catch is empty.
    ''' </summary>
    Function DevuelvePrimerGrupoCicloActivo() As Integer
        Dim PrimerGrupoCiclo As Integer = 0
        Try
            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If
            Dim sqlCommand1 As New SqlCommand("select top(1) grupo_id from Grupos a WHERE a.ciclo_id = @ciclo_id order by grupo_id", sqlConnection1)
            sqlCommand1.Parameters.AddWithValue("@ciclo_id", g_ciclo_activo)
            Dim rd As SqlDataReader
            rd = sqlCommand1.ExecuteReader()
            While rd.Read()
                ' top(1) limits the loop to one pass at most. Assigning Nothing to an Integer
                ' yields 0, so a null id gives the same result as no rows.
                PrimerGrupoCiclo = IIf(IsDBNull(rd(0)) = True, Nothing, rd(0))
            End While
            ' Reached only when no exception occurs; a failure skips the Close and leaves the
            ' connection open.
            sqlConnection1.Close()
        Catch ex As Exception
        End Try
        Return PrimerGrupoCiclo
    End Function

    ''' <summary>
    ''' Reads g_Deja_Eliminar, g_Deja_Agregar and g_Deja_Modificar after calling g_valida_acceso. A
    ''' False flag turns off the matching action on band 0 of each grid and on the navigator
    ''' buttons.
    ''' </summary>
    Public Sub ValidaSeguridad()
        Try
            g_valida_acceso(Me.Name.ToString, appUserPerfil)
            Dim Bnd As New BindingNavigator
            Dim control As Infragistics.Win.UltraWinGrid.UltraGrid = New Infragistics.Win.UltraWinGrid.UltraGrid
            ' Controls holds only the form's direct children, so grids or navigators placed inside
            ' containers are not visited.
            For Each ctrl As Object In Controls
                If TypeOf ctrl Is Infragistics.Win.UltraWinGrid.UltraGrid Then
                    control = ctrl
                    If g_Deja_Eliminar = False Then
                        control.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    End If
                    If g_Deja_Agregar = False Then
                        control.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                    End If
                    If g_Deja_Modificar = False Then
                        control.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
                    End If
                End If
                If TypeOf ctrl Is BindingNavigator Then
                    Bnd = ctrl
                    ' A navigator can lack its delete or add button, so each one is checked for
                    ' Nothing before it is disabled.
                    If g_Deja_Eliminar = False AndAlso Bnd.DeleteItem IsNot Nothing Then
                        Bnd.DeleteItem.Enabled = False
                    End If
                    If g_Deja_Agregar = False AndAlso Bnd.AddNewItem IsNot Nothing Then
                        Bnd.AddNewItem.Enabled = False
                    End If
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Grupos_Planes_PagoBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Try
            ' Pending cell edits are pushed from the grid and the binding edit is ended first, so
            ' that HasChanges sees them. Without changes the method returns with no database call
            ' and no message.
            Me.Grupos_Planes_PagoUltraGrid.UpdateData()
            Me.Validate()
            Me.Grupos_Planes_PagoBindingSource.EndEdit()
            If Not Me.ConfiguracionGeneralDS.HasChanges() Then
                Return
            End If
            Me.TableAdapterManager.UpdateAll(Me.ConfiguracionGeneralDS)
            MsgBox("¡Datos Guardados!", MsgBoxStyle.Information, "Mensaje Sistema")
        Catch ex As Exception
            ' Errors are classified by text: an uppercased message containing DUPLICATE means a
            ' repeated key, one containing REFERENCE means a foreign-key restriction, and anything
            ' else shows the raw message.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            ElseIf ex.Message.ToString.ToUpper.Contains("REFERENCE") Then
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
            Else
                MsgBox(ex.Message)
            End If
        End Try
    End Sub

    Private Sub frmGruposPlanesPago_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub

    Private Sub frmGruposPlanesPago_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim PrimerGrupoCiclo As Integer = 0
            PrimerGrupoCiclo = DevuelvePrimerGrupoCicloActivo()
            Me.Vw_Consulta_Grupos_Planes_PagoTableAdapter.FillByGrupo(Me.ConsultasDS.Vw_Consulta_Grupos_Planes_Pago, PrimerGrupoCiclo)
            ' Called in both the success and the error path, so permission locks apply even when
            ' the initial fill fails.
            ValidaSeguridad()
        Catch ex As Exception
            MsgBox(ex.Message)
            ValidaSeguridad()
        End Try

    End Sub

    Private Sub Grupos_Planes_PagoBindingNavigator_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles Grupos_Planes_PagoBindingNavigator.ItemClicked

    End Sub

    Private Sub Grupos_Planes_PagoUltraGrid_BeforeExitEditMode(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles Grupos_Planes_PagoUltraGrid.BeforeExitEditMode

    End Sub

    Private Sub Grupos_Planes_PagoUltraGrid_BeforeRowsDeleted(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles Grupos_Planes_PagoUltraGrid.BeforeRowsDeleted
        Try
            ' Suppresses the grid's own prompt and shows this one instead, e.g. "Borrando 3
            ' registro(s). Continuar ?" for three rows. Answering No cancels the deletion.
            e.DisplayPromptMsg = False
            Dim result As DialogResult = MessageBox.Show("Borrando " & e.Rows.Length.ToString & " registro(s). Continuar ?", "Borrando Registros?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If DialogResult.No = result Then
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Grupos_Planes_PagoUltraGrid_DoubleClickRow(sender As Object, e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles Grupos_Planes_PagoUltraGrid.DoubleClickRow
        Try
            Dim vrFrmPasoAddShort As New frmGruposPlanesPagoAddShortModifica
            ' The plan id and the action text are placed on the dialog's labels before it opens.
            vrFrmPasoAddShort.lblId.Text = e.Row.Cells("plan_pago_id").Value
            vrFrmPasoAddShort.lblAccion.Text = "MODIFICAR"
            ' The group is read before the dialog opens, because the refill below replaces the
            ' grid rows.
            Dim grupo As Integer = e.Row.Cells("grupo_id").Value
            vrFrmPasoAddShort.ShowDialog()
            ' The list shows the plan's group again, with what the dialog stored.
            Me.Vw_Consulta_Grupos_Planes_PagoTableAdapter.FillByGrupo(Me.ConsultasDS.Vw_Consulta_Grupos_Planes_Pago, grupo)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Grupos_Planes_PagoUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grupos_Planes_PagoUltraGrid.InitializeLayout
        ' Columns are resized to fill the grid's width each time the layout is initialized.
        Me.Grupos_Planes_PagoUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns

    End Sub

    Private Sub btnExportar_Click(sender As Object, e As EventArgs) Handles btnExportar.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim sfd As New SaveFileDialog
            sfd.Title = "Ingrese el nombre del archivo a generar"
            sfd.Filter = "Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
            ' The dialog result is not checked. Cancelling leaves FileName empty, which skips the
            ' export.
            sfd.ShowDialog()
            If sfd.FileName <> "" Then
                ' Exports the grid as shown, in the Excel 2007 .xlsx format.
                UltraGridExcelExporter1.Export(Me.Grupos_Planes_PagoUltraGrid, sfd.FileName, Infragistics.Documents.Excel.WorkbookFormat.Excel2007)
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Grupos_Planes_PagoUltraGrid_InitializeRow(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles Grupos_Planes_PagoUltraGrid.InitializeRow

    End Sub

    Private Sub btnGeneraEstadosCuenta_Click(sender As Object, e As EventArgs) Handles btnGeneraEstadosCuenta.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim Bandera As String = Nothing
            Dim respuesta As Integer = 0
            respuesta = 0
            ' Confirmation from MsgBox is compared with vbYes; any other answer opens nothing.
            respuesta = MsgBox("Desea imprimir los estados de cuenta a la fecha", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ESTADOS DE CUENTA")
            If respuesta = vbYes Then
                Dim vrFrmReportesShow As New frmReportesShow
                vrFrmReportesShow.Text = "ESTADO DE CUENTA TODOS"
                ' The shared report date is set to the current moment before the report form is
                ' shown.
                g_fecha_vencimiento_reporte = Date.Now
                vrFrmReportesShow.Show()
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnSeleccionarCiclo_Click(sender As Object, e As EventArgs) Handles btnSeleccionarFiltro.Click
        Try
            Dim g_ciclo As Integer
            g_ciclo = 0
            Dim vrFrmConsulta As New frmConsultaGrupos
            vrFrmConsulta.ShowDialog()
            ' An empty Tag means the dialog closed without a choice, and the list stays as it was.
            If IsNothing(vrFrmConsulta.Tag) = True Then
                Exit Sub
            End If
            g_ciclo = vrFrmConsulta.Tag
            ' The Tag value from the selection dialog is passed as the group id filter.
            Me.Vw_Consulta_Grupos_Planes_PagoTableAdapter.FillByGrupo(Me.ConsultasDS.Vw_Consulta_Grupos_Planes_Pago, g_ciclo)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Try
            If Me.Grupos_Planes_PagoUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                ' Resets the cursor even though this method never sets a wait cursor.
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            Dim Respuesta As Integer = 0
            Respuesta = 0
            Respuesta = MsgBox("Confirma la eliminación de registro(s)", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Verifique")
            If Respuesta = vbYes Then
                If sqlConnection1.State = ConnectionState.Closed Then
                    sqlConnection1.Open()
                End If
                Try
                    ' Each selected row is deleted with its own command, keyed by plan_pago_id, on
                    ' the one open connection. There is no transaction, so rows deleted before a
                    ' failure stay deleted.
                    For Each row As Infragistics.Win.UltraWinGrid.UltraGridRow In Me.Grupos_Planes_PagoUltraGrid.Selected.Rows
                        Using sqlComand1 As New SqlCommand
                            sqlComand1.Connection = sqlConnection1
                            sqlComand1.CommandText = "DELETE FROM Grupos_Planes_Pago WHERE plan_pago_id = @plan_pago_id"
                            sqlComand1.Parameters.AddWithValue("@plan_pago_id", row.Cells("plan_pago_id").Value)
                            sqlComand1.CommandType = CommandType.Text
                            sqlComand1.ExecuteNonQuery()
                        End Using
                    Next
                Finally
                    ' Finally closes the connection even when a delete throws; the exception then
                    ' reaches the outer Catch.
                    sqlConnection1.Close()
                End Try
                Dim PrimerGrupoCiclo As Integer = 0
                ' The lookup reopens the connection, which Finally just closed. The list returns
                ' to the active cycle's first group, not the group that was being shown.
                PrimerGrupoCiclo = DevuelvePrimerGrupoCicloActivo()
                Me.Vw_Consulta_Grupos_Planes_PagoTableAdapter.FillByGrupo(Me.ConsultasDS.Vw_Consulta_Grupos_Planes_Pago, PrimerGrupoCiclo)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        Try
            Dim vrFrmPasoAddShort As New frmGruposPlanesPagoAddShort
            vrFrmPasoAddShort.lblAccion.Text = "AGREGAR"
            ' The dialog result is ignored; the list is refilled whether or not anything was
            ' added.
            vrFrmPasoAddShort.ShowDialog()

            Dim PrimerGrupoCiclo As Integer = 0
            PrimerGrupoCiclo = DevuelvePrimerGrupoCicloActivo()
            Me.Vw_Consulta_Grupos_Planes_PagoTableAdapter.FillByGrupo(Me.ConsultasDS.Vw_Consulta_Grupos_Planes_Pago, PrimerGrupoCiclo)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
