' Validates and prepares a payment entry against an account receivable held in the
' Facturas_Recibos_CxC work table. On load, the form fills its lookup lists and empties that
' table. Picking a student reads the student's family, code and name, fills the family's billing
' fields, then clicks btnCargarCuenta. CalCulaTotal and CalculaPagos keep txtTotalaPagar,
' txtTotalPagado and txtSaldo consistent. f_valida_ingreso gates saving. Every database method
' opens sqlConnection1 only if it is closed and closes it when done, so the methods can call one
' another in sequence.
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.Misc
Imports System.Data.OleDb

Partial Public Class frmFacturasRecibosAddShort
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each failed check shows a message and uses Exit Function. Because the function name is never
    ''' assigned, Exit Function returns the default False, so early exits still fail. Only the
    ''' "AGREGAR" mode is checked; any other lblAccion text passes.
    ''' </summary>
    Private Function f_valida_ingreso() As Boolean
        Dim flag As Boolean = True
        Try
            If lblAccion.Text = "AGREGAR" Then
                ' Charging a third party lifts the need for a student or family. Otherwise at
                ' least one Tag, set by the search buttons, must hold an id.
                If Not checkCobrarTercero.Checked Then
                    If IsNothing(txtFamiliaId.Tag) And IsNothing(txtAlumnoId.Tag) Then
                        MsgBox("Debe seleccionar un alumno o una familia", vbInformation, "Verifique")
                        flag = False
                        Exit Function
                    End If
                End If

                ' An empty grid means the loaded account has nothing owed.
                If gDatosCuentaPorCobrar.Rows.Count = 0 Then
                    MsgBox("No hay nada por cobrar en el estado de cuenta", vbInformation, "Verifique")
                    flag = False
                    Exit Function
                End If


                ' Passes if a document is selected or any of the four amounts is nonzero. For
                ' example, 50 in slot 3 alone passes, and so does a selected document with all
                ' amounts zero.
                If IsNothing(ListaDocumentosValidos.Value) And txtMontoPago1.Value = 0 And txtMontoPago2.Value = 0 And txtMontoPago3.Value = 0 And txtMontoPago4.Value = 0 Then
                    MsgBox("Debe seleccionar un documento válido o ingresar al menos una forma de pago para emitir los documentos", vbInformation, "Verifique")
                    flag = False
                    Exit Function
                End If

            Else
            End If

        Catch ex As Exception
            ' An exception shows its message and fails the validation, so nothing is saved.
            MsgBox(ex.Message)
            flag = False
        End Try
        Return flag
    End Function

    ''' <summary>
    ''' Adds the four payment slots into txtTotalPagado, then derives the balance. For example, a
    ''' total of 200 and payments of 100, 50, 0 and 0 give 150 paid and a saldo of 50. Call it after
    ''' any amount changes.
    ''' </summary>
    Sub CalculaPagos()
        Try
            Dim monto As Double = 0
            monto = (txtMontoPago1.Value + txtMontoPago2.Value + txtMontoPago3.Value + txtMontoPago4.Value)
            txtTotalPagado.Value = monto
            txtSaldo.Value = txtTotalaPagar.Value - txtTotalPagado.Value

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sums the monto cell of every grid row into the amount due. For example, rows of 120 and 80
    ''' give 200. Saldo is recomputed here too, so either calculation can run last and the balance
    ''' stays current.
    ''' </summary>
    Sub CalCulaTotal()
        Try
            Dim monto As Double = 0
            For i As Int32 = 0 To gDatosCuentaPorCobrar.Rows.Count - 1
                monto += gDatosCuentaPorCobrar.Rows(i).Cells("monto").Value
            Next
            txtTotalaPagar.Value = monto
            txtSaldo.Value = txtTotalaPagar.Value - txtTotalPagado.Value
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets every input and the payment slots. It also deletes all rows of Facturas_Recibos_CxC
    ''' and refills the CobrosDS copy, so the dataset ends up empty.
    ''' </summary>
    Sub LimpiarCampos()
        Try
            'limpiando los controles
            lblAlumnoFamilia.Text = Nothing
            txtFamiliaId.Text = Nothing
            txtFamiliaId.Tag = Nothing
            txtAlumnoId.Text = Nothing
            txtAlumnoId.Tag = Nothing
            txtEncargadoCuenta.Text = Nothing
            txtNit.Text = Nothing
            txtDireccion.Text = Nothing
            ListaFormaPago1.Value = Nothing
            txtMontoPago1.Value = Nothing
            txtObservaciones1.Text = Nothing
            txtReferencia1.Text = Nothing
            ListaFormaPago2.Value = Nothing
            txtMontoPago2.Value = Nothing
            txtObservaciones2.Text = Nothing
            txtReferencia2.Text = Nothing
            ListaFormaPago3.Value = Nothing
            txtMontoPago3.Value = Nothing
            txtObservaciones3.Text = Nothing
            txtReferencia3.Text = Nothing
            ListaFormaPago4.Value = Nothing
            txtMontoPago4.Value = Nothing
            txtObservaciones4.Text = Nothing
            txtReferencia4.Text = Nothing
            txtTotalaPagar.Value = Nothing
            txtTotalPagado.Value = Nothing
            txtSaldo.Value = Nothing
            txtMonto.Value = Nothing
            ListaConceptos.Value = Nothing
            ' Unchecking restores the student-or-family requirement in f_valida_ingreso.
            checkCobrarTercero.Checked = False
            txtEmail.Text = Nothing
            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If
            Dim cmd As New SqlClient.SqlCommand
            cmd.Connection = sqlConnection1
            cmd.CommandText = "DELETE FROM Facturas_Recibos_CxC "
            cmd.CommandType = CommandType.Text
            cmd.ExecuteNonQuery()
            sqlConnection1.Close()
            Me.Facturas_Recibos_CxCTableAdapter.Fill(Me.CobrosDS.Facturas_Recibos_CxC)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the family's invoice name, NIT and address into the billing fields, with DBNull shown
    ''' as Nothing. If no row matches, the fields keep their previous contents. If several rows
    ''' match, the last one read wins.
    ''' </summary>
    Sub CargarResponsableCuenta(ByVal tFamilia As Integer)
        Try
            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If
            Dim cmd As New SqlCommand("select factura_nombre,factura_nit,factura_direccion from Familias where familia_id = @familia_id", sqlConnection1)
            cmd.Parameters.AddWithValue("@familia_id", tFamilia)
            Dim dr As SqlDataReader = cmd.ExecuteReader()
            While dr.Read
                txtEncargadoCuenta.Text = IIf(IsDBNull(dr(0)), Nothing, dr(0))
                txtNit.Text = IIf(IsDBNull(dr(1)), Nothing, dr(1))
                txtDireccion.Text = IIf(IsDBNull(dr(2)), Nothing, dr(2))
            End While
            sqlConnection1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Keyboard shortcuts: F2 saves, F3 searches students, F4 and F5 search families, Escape closes
    ''' the form, and Enter is sent on as Tab to move focus.
    ''' </summary>
    Private Sub frmFacturasRecibosAddShort_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.F2 Then
                btnGuardar.PerformClick()
            End If
            If e.KeyCode = Keys.F3 Then
                btnBuscarAlumno.PerformClick()
            End If
            If e.KeyCode = Keys.F4 Then
                btnBuscarFamilia.PerformClick()
            End If
            If e.KeyCode = Keys.F5 Then
                btnBuscarFamilia.PerformClick()
            End If
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
            If e.KeyCode = Keys.Enter Then
                SendKeys.SendWait("{TAB}")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Fills the payment types, the active valid documents and the concepts, and sets the start
    ''' date to now. It then clears the work table, as LimpiarCampos does, so the form starts with
    ''' no leftover rows.
    ''' </summary>
    Private Sub frmFacturasRecibosAddShort_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            Me.Soporte_Formas_PagoTableAdapter.Fill(Me.SoporteDS.Soporte_Formas_Pago)
            Me.Documentos_ValidosTableAdapter.FillBySoloActivos(Me.CobrosDS.Documentos_Validos)
            Me.ConceptosTableAdapter.Fill(Me.ConfiguracionGeneralDS.Conceptos)
            txtFechaInicio.Value = Date.Now
            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If
            Dim cmd As New SqlClient.SqlCommand
            cmd.Connection = sqlConnection1
            cmd.CommandText = "DELETE FROM Facturas_Recibos_CxC "
            cmd.CommandType = CommandType.Text
            cmd.ExecuteNonQuery()
            sqlConnection1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clears any family selection first, so the student becomes the only selection. If the dialog
    ''' leaves Tag as Nothing, the method exits and the student fields are left unchanged.
    ''' </summary>
    Private Sub btnBuscarAlumno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarAlumno.Click
        Try
            txtFamiliaId.Text = Nothing
            txtFamiliaId.Tag = Nothing

            Dim ventana As New frmConsultaAlumnosDistinct
            ventana.ShowDialog()
            If IsNothing(ventana.Tag) Then
                Exit Sub
            End If

            ' The dialog's Tag holds the alumno_id. It is kept in txtAlumnoId.Tag for validation,
            ' while the text box shows the alternate code.
            txtAlumnoId.Tag = ventana.Tag

            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If
            Dim alumnoid1 As Int32 = 0
            alumnoid1 = ventana.Tag
            'Recupera el ID de la Familia
            Dim cmd As New SqlClient.SqlCommand
            Dim familiaid1 As Integer = 0
            cmd.CommandText = "SELECT familia_id FROM Alumnos WHERE alumno_id = @alumno_id"
            cmd.Parameters.AddWithValue("@alumno_id", alumnoid1)
            cmd.Connection = sqlConnection1
            cmd.CommandType = CommandType.Text
            familiaid1 = IIf(IsDBNull(cmd.ExecuteScalar.ToString), Nothing, cmd.ExecuteScalar.ToString)

            'Recupera el Codigo Alterno
            Dim cmd1 As New SqlClient.SqlCommand
            cmd1.CommandText = "SELECT codigo_alterno FROM Alumnos WHERE alumno_id = @alumno_id"
            cmd1.Parameters.AddWithValue("@alumno_id", alumnoid1)
            cmd1.Connection = sqlConnection1
            cmd1.CommandType = CommandType.Text
            txtAlumnoId.Text = IIf(IsDBNull(cmd1.ExecuteScalar.ToString), Nothing, cmd1.ExecuteScalar.ToString)
            Dim cmd2 As New SqlClient.SqlCommand
            cmd2.CommandText = "SELECT alumno_apellidos + ' ' + alumno_nombres FROM Alumnos WHERE alumno_id = @alumno_id"
            cmd2.Parameters.AddWithValue("@alumno_id", alumnoid1)
            cmd2.Connection = sqlConnection1
            cmd2.CommandType = CommandType.Text
            lblAlumnoFamilia.Text = IIf(IsDBNull(cmd2.ExecuteScalar.ToString), Nothing, cmd2.ExecuteScalar.ToString)


            ' The connection is closed before CargarResponsableCuenta, which opens its own.
            ' btnCargarCuenta is then clicked in code so its handler runs with the newly chosen
            ' student.
            sqlConnection1.Close()
            CargarResponsableCuenta(familiaid1)
            btnCargarCuenta.PerformClick()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
