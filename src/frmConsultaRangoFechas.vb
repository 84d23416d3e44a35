' Implements a filter dialog for reports that collects a date range, an optional family or
' student, a cycle and a grouping option, and hands them to the caller through the shared
' g_*_reporte variables. Load and btnSalir reset those variables and leave Tag as Nothing, while
' btnGuardar fills them and sets Tag to 1, so Tag tells an accepted dialog from a cancelled one.
' The two search buttons open lookup dialogs, keep the chosen id in the text box's Tag and show a
' readable value from the database in its Text.
Imports System.Data
Imports System.Data.SqlClient

Public Class frmConsultaRangoFechas
    ''' <summary>
    ''' Shared by both lookup handlers, which open it only when closed and close it after each
    ''' query.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)
    Dim tSeleccionoAlgo As Boolean = False

    ''' <summary>
    ''' The cancel path returns every filter to its reset value and leaves Tag as Nothing.
    ''' </summary>
    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Try
            g_fecha_inicio_reporte = Nothing
            g_fecha_vencimiento_reporte = Nothing
            g_codigo_familia_reporte = 0
            g_codigo_alumno_reporte = 0
            g_codigo_ciclo_reporte = 0
            g_grupo_reporte = Nothing

            Me.Tag = Nothing

            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try

            ' Family and student filters exclude each other. When both are filled, both are
            ' cleared (text and stored id) and the dialog stays open so the user can choose again.
            If (txtAlumno.Text.Length <> 0) And (txtCodFamilia.Text.Length <> 0) Then
                MsgBox("No puede seleccionar una familia y un alumno al mismo tiempo", MsgBoxStyle.Information, "Verifique")
                txtCodFamilia.Text = Nothing
                txtCodFamilia.Tag = Nothing
                txtAlumno.Text = Nothing
                txtAlumno.Tag = Nothing
                Exit Sub
            End If


            g_fecha_inicio_reporte = CDate(txtFechaInicio.Value)
            g_fecha_vencimiento_reporte = CDate(txtFechaFin.Value)
            ' These values come from Tag, not Text. An unused lookup leaves Tag as Nothing, and
            ' CInt(Nothing) gives 0, the same value Load uses for "no filter".
            g_codigo_familia_reporte = CInt(txtCodFamilia.Tag)
            g_codigo_alumno_reporte = CInt(txtAlumno.Tag)
            g_codigo_ciclo_reporte = CInt(ListaCiclos.Value)
            ' Load checks item 0, so a grouping option is normally selected here.
            g_grupo_reporte = opAgrupado.CheckedItem.DataValue.ToString

            ' 1 marks the dialog as accepted. Salir and Load set Tag to Nothing.
            Me.Tag = 1

            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmConsultaRangoFechas_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.F2 Then btnGuardar.PerformClick()
            If e.KeyCode = Keys.F3 Then btnBuscarAlumno.PerformClick()
            If e.KeyCode = Keys.F4 Then btnBuscarFamilia.PerformClick()
            If e.KeyCode = Keys.Escape Then Me.Close()
            ' Enter is turned into Tab, so it moves focus to the next field instead of accepting
            ' the dialog.
            If e.KeyCode = Keys.Enter Then Windows.Forms.SendKeys.SendWait("{TAB}")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmConsultaRangoFechas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' Fills the cycle list's data source before the filters are reset.
            Me.CiclosTableAdapter.Fill(Me.ConfiguracionGeneralDS.Ciclos)

            g_fecha_inicio_reporte = Nothing
            g_fecha_vencimiento_reporte = Nothing
            g_codigo_familia_reporte = 0
            g_codigo_alumno_reporte = 0
            g_codigo_ciclo_reporte = 0
            g_grupo_reporte = Nothing

            Me.Tag = Nothing

            ' Start date starts blank, and end date defaults to today.
            txtFechaInicio.Value = Nothing
            txtFechaFin.Value = Date.Now

            opAgrupado.CheckedIndex = 0

            opAgrupado.Items(0).CheckState = CheckState.Checked

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnBuscarAlumno_Click(sender As Object, e As EventArgs) Handles btnBuscarAlumno.Click
        Try

            ' Abre frmConsultaAlumnos 
            Dim frmAlumnoBusca As New frmConsultaAlumnos
            frmAlumnoBusca.ShowDialog()

            ' The lookup form returns the chosen student id in its Tag. Nothing means it was
            ' closed without a choice.
            If IsNothing(frmAlumnoBusca.Tag) Then Exit Sub

            If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()

            ' Obtener el valor de la llave primaria
            Dim sqlCommand4 As New SqlCommand
            Dim vNombres As String = Nothing
            ' ISNULL makes a missing surname or first name an empty string, so the concatenation
            ' still gives "surnames names".
            sqlCommand4.CommandText = "SELECT isnull(alumno_apellidos,'') + ' ' + isnull(alumno_nombres,'') FROM Alumnos WHERE alumno_id = @alumno_id"
            sqlCommand4.Parameters.AddWithValue("@alumno_id", frmAlumnoBusca.Tag)
            sqlCommand4.Connection = sqlConnection1
            sqlCommand4.CommandType = CommandType.Text
            txtAlumno.Text = sqlCommand4.ExecuteScalar.ToString
            ' The id goes to Tag for btnGuardar, and the name is only for display.
            txtAlumno.Tag = frmAlumnoBusca.Tag
            sqlConnection1.Close()


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs on success and on error, so the shared connection is never left open between
            ' lookups.
            sqlConnection1.Close()
        End Try
    End Sub

    Private Sub btnBuscarFamilia_Click(sender As Object, e As EventArgs) Handles btnBuscarFamilia.Click
        Try

            Dim frmFamiliaBusca As New frmConsultaFamilias
            frmFamiliaBusca.ShowDialog()
            If IsNothing(frmFamiliaBusca.Tag) Then Exit Sub
            ' The id is stored first because it is also the query parameter below.
            txtCodFamilia.Tag = frmFamiliaBusca.Tag

            If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()

            ' Obtener el valor de la llave primaria
            Dim sqlCommand4 As New SqlCommand
            Dim vCodigo_alterno As String = Nothing
            ' Shows the family's alternate code, not its internal id.
            sqlCommand4.CommandText = "SELECT codigo_alterno FROM Familias WHERE familia_id = @familia_id"
            sqlCommand4.Parameters.AddWithValue("@familia_id", txtCodFamilia.Tag)
            sqlCommand4.Connection = sqlConnection1
            sqlCommand4.CommandType = CommandType.Text
            txtCodFamilia.Text = IIf(IsDBNull(sqlCommand4.ExecuteScalar.ToString), Nothing, sqlCommand4.ExecuteScalar.ToString)
            sqlConnection1.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlConnection1.Close()
        End Try
    End Sub

    Private Sub opAgrupado_ValueChanged(sender As Object, e As EventArgs) Handles opAgrupado.ValueChanged
    End Sub
End Class
