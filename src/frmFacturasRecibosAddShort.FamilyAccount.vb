' Loads a family's receivables into the charge grid and opens its account statement. The search
' handler opens a family lookup, keeps the chosen id in txtFamiliaId.Tag and its alternate code in
' txtFamiliaId.Text, and shows the parents' names. It then clicks the load button itself. The load
' handler empties Facturas_Recibos_CxC, lets stored procedures add third-party, family or student
' charges, refills the dataset and recomputes the total. Throughout, an id lives in a textbox's
' Tag, while the emptiness of its Text decides which charges are loaded and which report group is
' printed.
Imports Infragistics.Documents.Excel
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid.ExcelExport

Partial Public Class frmFacturasRecibosAddShort
    Inherits System.Windows.Forms.Form

    ' Botón Buscar Familia
    Private Sub btnBuscarFamilia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarFamilia.Click
        Try

            ' The student is cleared first because btnCargarCuenta loads student charges whenever
            ' txtAlumnoId.Text is non-empty, so a previous student's charges would otherwise be
            ' added to the new family's.
            txtAlumnoId.Text = Nothing
            txtAlumnoId.Tag = Nothing

            ' Llama al Formulario de Bùsqueda de Familias

            Dim forma As New frmConsultaFamilias

            ' Despliega el Formulario y selecciona una valor para SM.

            forma.ShowDialog()

            ' Lee el elemento seleccionado en la Forma de Selección de Familias

            If IsNothing(forma.Tag) Then Exit Sub

            '--guarda la familia
            txtFamiliaId.Tag = forma.Tag


            ' The connection is opened only if it is closed, and it is closed again before
            ' CargarResponsableCuenta and the load click run.
            If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()

            ' Define el comando de selección para obtener el código alterno
            '--carga comando recupera codigo de Familia

            Dim Sel As New SqlClient.SqlCommand
            Dim regreso As String = Nothing

            ' The alternate code is shown to the user while the real id stays in Tag, so the id is
            ' what the stored procedures receive and the non-empty Text is what selects the family
            ' branch.
            Sel.CommandText = "SELECT codigo_alterno FROM Familias WHERE familia_id = @familia_id"
            Sel.Parameters.AddWithValue("@familia_id", forma.Tag)
            Sel.Connection = sqlConnection1
            Sel.CommandType = CommandType.Text
            txtFamiliaId.Text = IIf(IsDBNull(Sel.ExecuteScalar.ToString), Nothing, Sel.ExecuteScalar.ToString)
            Dim Sel1 As New SqlClient.SqlCommand
            ' ISNULL keeps one missing parent from blanking the whole label: with a father "Juan"
            ' and no mother on record, the result is "Juan/".
            Sel1.CommandText = "SELECT isnull(padre_nombres,'') + '/' + isnull(madre_nombres,'') FROM Familias WHERE familia_id = @familia_id"
            Sel1.Parameters.AddWithValue("@familia_id", forma.Tag)
            Sel1.Connection = sqlConnection1
            Sel1.CommandType = CommandType.Text
            lblAlumnoFamilia.Text = IIf(IsDBNull(Sel1.ExecuteScalar.ToString), Nothing, Sel1.ExecuteScalar.ToString)
            sqlConnection1.Close()
            CargarResponsableCuenta(forma.Tag)

            ' PerformClick runs the load handler at once, so the family's charges appear without a
            ' second click.
            btnCargarCuenta.PerformClick()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnCargarCuenta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCargarCuenta.Click

        Try

            If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()

            '--Borra los items a cobrar

            Dim sel As New SqlClient.SqlCommand
            sel.Connection = sqlConnection1
            ' Every row of the table is removed, with no filter, so the grid starts empty before
            ' any stored procedure adds the current charges.
            sel.CommandText = "DELETE FROM Facturas_Recibos_CxC "
            sel.CommandType = CommandType.Text
            sel.ExecuteNonQuery()

            '--carga los items a cobrar

            Me.Facturas_Recibos_CxCTableAdapter.Fill(Me.CobrosDS.Facturas_Recibos_CxC)


            ' Each check closes the connection before Exit Sub, because this method has no Finally
            ' block to close it; an amount of 0 or a blank concept, NIT or name stops here.
            If checkCobrarTercero.Checked = True Then
                If txtMonto.Value <= 0 Then
                    MsgBox("El monto no puede ser menor o igual a 0", MsgBoxStyle.Exclamation, "Verifique")
                    sqlConnection1.Close()
                    Exit Sub
                End If

                If ListaConceptos.Text.Length = 0 Then
                    MsgBox("Debe seleccionar un concepto", MsgBoxStyle.Exclamation, "Verifique")
                    sqlConnection1.Close()
                    Exit Sub
                End If

                If txtNit.Text.Length = 0 Then
                    MsgBox("Debe ingresar un nit", MsgBoxStyle.Exclamation, "Verifique")
                    sqlConnection1.Close()
                    Exit Sub
                End If

                If txtEncargadoCuenta.Text.Length = 0 Then
                    MsgBox("Debe ingresar un Nombre", MsgBoxStyle.Exclamation, "Verifique")
                    sqlConnection1.Close()
                    Exit Sub
                End If

                ' The procedure receives the chosen date, the current timestamp as session, the
                ' cashier code, the concept, the amount and the chosen payment document.
                Dim inserta_cxc_por_tercero As New SqlClient.SqlCommand
                inserta_cxc_por_tercero.Connection = sqlConnection1
                inserta_cxc_por_tercero.CommandText = "sp_tercero_inserta_cxc"
                inserta_cxc_por_tercero.CommandType = CommandType.StoredProcedure
                inserta_cxc_por_tercero.Parameters.Add("@fecha", SqlDbType.Date)
                inserta_cxc_por_tercero.Parameters.Add("@sesion", SqlDbType.DateTime)
                inserta_cxc_por_tercero.Parameters.Add("@cajero", SqlDbType.SmallInt)
                inserta_cxc_por_tercero.Parameters.Add("@concepto_id", SqlDbType.Int)
                inserta_cxc_por_tercero.Parameters.Add("@monto", SqlDbType.Decimal)
                inserta_cxc_por_tercero.Parameters.Add("@documento_pago", SqlDbType.Decimal)

                inserta_cxc_por_tercero.Parameters("@fecha").Value = txtFechaInicio.Value
                inserta_cxc_por_tercero.Parameters("@sesion").Value = Date.Now
                inserta_cxc_por_tercero.Parameters("@cajero").Value = appUserCod

                inserta_cxc_por_tercero.Parameters("@concepto_id").Value = ListaConceptos.Value
                inserta_cxc_por_tercero.Parameters("@monto").Value = txtMonto.Value
                inserta_cxc_por_tercero.Parameters("@documento_pago").Value = ListaDocumentosValidos.Value

                inserta_cxc_por_tercero.ExecuteNonQuery()

                Me.Facturas_Recibos_CxCTableAdapter.Fill(Me.CobrosDS.Facturas_Recibos_CxC)

                sqlConnection1.Close()

                CalCulaTotal()
                ' Exit Sub keeps third-party charges from being mixed with family or student
                ' charges in the same load.
                Exit Sub
            End If

            ' The family and student branches are independent, so both run if both Texts are
            ' filled; after a family search only the family branch runs, because the student was
            ' cleared.
            If txtFamiliaId.Text.Length <> 0 Then
                '--carga familia

                Dim sel2 As New SqlClient.SqlCommand

                sel2.Connection = sqlConnection1
                sel2.CommandText = "sp_familia_inserta_cxc"
                sel2.CommandType = CommandType.StoredProcedure
                sel2.Parameters.Add("@familia_id", SqlDbType.Int)
                sel2.Parameters.Add("@fecha", SqlDbType.Date)
                sel2.Parameters.Add("@sesion", SqlDbType.DateTime)
                sel2.Parameters.Add("@cajero", SqlDbType.SmallInt)
                sel2.Parameters("@familia_id").Value = txtFamiliaId.Tag
                sel2.Parameters("@fecha").Value = txtFechaInicio.Value
                sel2.Parameters("@sesion").Value = Date.Now
                sel2.Parameters("@cajero").Value = appUserCod
                sel2.ExecuteNonQuery()
                Me.Facturas_Recibos_CxCTableAdapter.Fill(Me.CobrosDS.Facturas_Recibos_CxC)
            End If

            If txtAlumnoId.Text.Length <> 0 Then
                '--carga alumno

                Dim sel3 As New SqlClient.SqlCommand

                sel3.Connection = sqlConnection1
                sel3.CommandText = "sp_alumno_inserta_cxc"
                sel3.CommandType = CommandType.StoredProcedure
                sel3.Parameters.Add("@inscripcion_id", SqlDbType.Decimal)
                sel3.Parameters.Add("@fecha", SqlDbType.Date)
                sel3.Parameters.Add("@sesion", SqlDbType.DateTime)
                sel3.Parameters.Add("@cajero", SqlDbType.SmallInt)
                sel3.Parameters.Add("@alumno_id", SqlDbType.Int)
                ' No enrolment id is given, so the student is identified only by @alumno_id from
                ' txtAlumnoId.Tag.
                sel3.Parameters("@inscripcion_id").Value = Nothing
                sel3.Parameters("@fecha").Value = txtFechaInicio.Value
                sel3.Parameters("@sesion").Value = Date.Now
                sel3.Parameters("@cajero").Value = appUserCod
                sel3.Parameters("@alumno_id").Value = txtAlumnoId.Tag
                sel3.ExecuteNonQuery()
                ' The dataset is refilled after each procedure so the grid reflects the rows
                ' inserted so far.
                Me.Facturas_Recibos_CxCTableAdapter.Fill(Me.CobrosDS.Facturas_Recibos_CxC)
            End If

            '--despliega total de los items

            sqlConnection1.Close()
            ' The total is computed from the refilled dataset once all branches have run.
            CalCulaTotal()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    Private Sub btnImprimirEC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimirEC.Click
        Try
            ' Shared report globals are set before the report form is created: no start date,
            ' today as due date, cycle 0, and both ids taken from the Tags.
            g_fecha_inicio_reporte = Nothing
            g_fecha_vencimiento_reporte = Date.Now
            g_codigo_familia_reporte = txtFamiliaId.Tag
            g_codigo_alumno_reporte = txtAlumnoId.Tag
            g_codigo_ciclo_reporte = 0

            ' The group follows the visible family code: a family code such as "F001" gives
            ' "Familia", and an empty one gives "Alumno".
            If txtFamiliaId.Text.Length <> 0 Then
                g_grupo_reporte = "Familia"
            Else
                g_grupo_reporte = "Alumno"
            End If
            Me.Cursor = Cursors.WaitCursor

            Dim forma1 As New frmReportesShow
            forma1.Text = "ESTADO DE CUENTA"
            ' Show is non-modal and returns at once, so Finally restores the cursor as soon as the
            ' report window opens.
            forma1.Show()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
