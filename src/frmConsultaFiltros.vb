' Lets the user pick one report filter (a student enrollment, a family, a group, a concept, a
' cycle or a date range) and hands it to the caller through the shared g_* report variables. Load
' resets those variables, fills the concept and cycle lists, and clears the inputs. Each search
' button opens a lookup dialog, keeps the chosen id in the box's Tag and its display text in the
' box's Text. Choosing any filter clears the others, so usually only one is set. Saving copies the
' inputs to the globals and sets Me.Tag to 1; exiting resets them and leaves Me.Tag as Nothing.
Imports System.Data.SqlClient

Public Class frmConsultaFiltros

    ''' <summary>
    ''' One connection shared by the lookups: each opens it only when it is closed and closes it
    ''' after its query, so a query that throws leaves it open for the next lookup to reuse.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)
    Dim tSeleccionoAlgo As Boolean = False

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click

        Try

            ' Unset inputs still convert here: a Tag or list Value of Nothing becomes 0, for
            ' example an empty txtAlumno gives g_codigo_alumno_reporte = 0. A date box left at
            ' Nothing becomes the default DateTime.
            g_codigo_familia_reporte = CType(txtCodFamilia.Tag, Integer)
            ' txtAlumno.Tag holds the inscripcion_id returned by frmConsultaInscripciones, not an
            ' alumno_id, so that is what the report variable receives.
            g_codigo_alumno_reporte = CType(txtAlumno.Tag, Integer)
            g_grupo_reporte = CType(txtGrupoId.Tag, String)
            g_codigo_concepto_reporte = CType(ListaConceptos.Value, Integer)
            g_codigo_ciclo_reporte = CType(ListaCiclos.Value, Integer)
            g_Filtro_Fecha_Inicial = CType(txtFechaInicio.Value, DateTime)
            g_Filtro_Fecha_Final = CType(txtFechaFin.Value, DateTime)

            ' Tag 1 is the only marker of an accepted dialog; every other exit path leaves Tag as
            ' Nothing.
            Me.Tag = 1
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click

        Try

            ' Restores the same empty values Load sets, so a cancelled dialog leaves no filter
            ' behind.
            g_codigo_familia_reporte = 0
            g_codigo_alumno_reporte = 0
            g_grupo_reporte = Nothing
            g_codigo_concepto_reporte = 0
            g_codigo_ciclo_reporte = 0
            g_Filtro_Fecha_Inicial = Nothing
            g_Filtro_Fecha_Final = Nothing
            Me.Tag = Nothing
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub frmConsultaFiltros_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        Try

            ' Function keys mirror the buttons: F2 saves, F3 to F5 open the student, family and
            ' group lookups.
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
                btnBuscarGrupo.PerformClick()
            End If

            ' Escape closes without touching the globals, which keep the values Load reset them
            ' to, and Tag stays Nothing.
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If

            If e.KeyCode = Keys.Enter Then
                ' Turns Enter into Tab so it moves focus to the next field.
                SendKeys.SendWait("{TAB}")
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub frmConsultaFiltros_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' Clears any filter left from an earlier use before the dialog is shown.
            g_codigo_familia_reporte = 0
            g_codigo_alumno_reporte = 0
            g_grupo_reporte = Nothing
            g_codigo_concepto_reporte = 0
            g_codigo_ciclo_reporte = 0
            g_Filtro_Fecha_Inicial = Nothing
            g_Filtro_Fecha_Final = Nothing

            ' The lists are filled first and cleared after, so the concept list and date boxes
            ' open empty.
            ConceptosTableAdapter.Fill(Me.ConfiguracionGeneralDS.Conceptos)
            CiclosTableAdapter.Fill(Me.ConfiguracionGeneralDS.Ciclos)
            ListaConceptos.Value = Nothing
            txtFechaInicio.Value = Nothing
            txtFechaFin.Value = Nothing
            Me.Tag = Nothing

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub btnBuscarAlumno_Click(sender As Object, e As EventArgs) Handles btnBuscarAlumno.Click
        Try

            ' Wipes every other filter so the enrollment becomes the only active filter. Setting
            ' the lists to Nothing also fires their ValueChanged handlers, which return at once.
            txtAlumno.Text = Nothing
            txtAlumno.Tag = Nothing
            txtCodFamilia.Text = Nothing
            txtCodFamilia.Tag = Nothing
            txtGrupoId.Text = Nothing
            txtGrupoId.Tag = Nothing
            ListaConceptos.Value = Nothing
            ListaCiclos.Value = Nothing
            txtFechaInicio.Value = Nothing
            txtFechaFin.Value = Nothing

            Dim objConsultaInscripciones As New frmConsultaInscripciones()
            objConsultaInscripciones.ShowDialog()

            ' The lookup dialog signals a cancel with a Tag of Nothing; then nothing is queried
            ' and the boxes stay empty.
            If IsNothing(objConsultaInscripciones.Tag) Then
                Exit Sub
            End If

            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If

            Dim sqlCommand As New SqlCommand()
            Dim sql As String = Nothing


            ' Looks up the student's full name through the enrollment, as "surname names", with
            ' ISNULL keeping one missing part from blanking the whole name.
            sqlCommand.CommandText = "SELECT isnull(a.alumno_apellidos,'') + ' ' + isnull(a.alumno_nombres,'') FROM Alumnos a INNER JOIN Alumnos_Inscripciones b on a.alumno_id = b.alumno_id WHERE b.inscripcion_id = @id"
            sqlCommand.Parameters.AddWithValue("@id", objConsultaInscripciones.Tag)
            sqlCommand.Connection = sqlConnection1
            sqlCommand.CommandType = CommandType.Text
            txtAlumno.Text = sqlCommand.ExecuteScalar.ToString
            ' The Tag is set only after the name query succeeds, so a failed lookup leaves no id
            ' behind.
            txtAlumno.Tag = objConsultaInscripciones.Tag

            sqlConnection1.Close()

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub btnBuscarFamilia_Click(sender As Object, e As EventArgs) Handles btnBuscarFamilia.Click
        Try

            txtAlumno.Text = Nothing
            txtAlumno.Tag = Nothing
            txtCodFamilia.Text = Nothing
            txtCodFamilia.Tag = Nothing
            txtGrupoId.Text = Nothing
            txtGrupoId.Tag = Nothing
            ListaConceptos.Value = Nothing
            ListaCiclos.Value = Nothing
            txtFechaInicio.Value = Nothing
            txtFechaFin.Value = Nothing

            Dim objConsultaFamilias As New frmConsultaFamilias()
            objConsultaFamilias.ShowDialog()

            If IsNothing(objConsultaFamilias.Tag) Then
                Exit Sub
            End If

            ' Unlike the other lookups, the Tag is stored before the query because the query reads
            ' its parameter from it.
            txtCodFamilia.Tag = objConsultaFamilias.Tag

            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If

            Dim sqlCommand As New SqlCommand()
            Dim sql As String = Nothing

            ' The box shows the family's codigo_alterno while its Tag keeps familia_id.
            sqlCommand.CommandText = "SELECT codigo_alterno FROM Familias WHERE familia_id = @id"
            sqlCommand.Parameters.AddWithValue("@id", txtCodFamilia.Tag)
            sqlCommand.Connection = sqlConnection1
            sqlCommand.CommandType = CommandType.Text
            txtCodFamilia.Text = IIf(IsDBNull(sqlCommand.ExecuteScalar.ToString), Nothing, sqlCommand.ExecuteScalar.ToString)

            sqlConnection1.Close()

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub btnBuscarGrupo_Click(sender As Object, e As EventArgs) Handles btnBuscarGrupo.Click
        Try

            txtAlumno.Text = Nothing
            txtAlumno.Tag = Nothing
            txtCodFamilia.Text = Nothing
            txtCodFamilia.Tag = Nothing
            txtGrupoId.Text = Nothing
            txtGrupoId.Tag = Nothing
            ListaConceptos.Value = Nothing
            ListaCiclos.Value = Nothing
            txtFechaInicio.Value = Nothing
            txtFechaFin.Value = Nothing

            Dim objConsultaGrupos As New frmConsultaGrupos()
            objConsultaGrupos.ShowDialog()

            If IsNothing(objConsultaGrupos.Tag) Then
                Exit Sub
            End If

            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If

            Dim sqlCommand As New SqlCommand()
            Dim sql As String = Nothing


            ' The box shows the group description (grupo_dsc) while its Tag keeps grupo_id, which
            ' the save handler passes on as a String.
            sqlCommand.CommandText = "SELECT grupo_dsc FROM Grupos WHERE grupo_id = @id"
            sqlCommand.Parameters.AddWithValue("@id", objConsultaGrupos.Tag)
            sqlCommand.Connection = sqlConnection1
            sqlCommand.CommandType = CommandType.Text
            txtGrupoId.Text = sqlCommand.ExecuteScalar.ToString
            txtGrupoId.Tag = objConsultaGrupos.Tag

            sqlConnection1.Close()


        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub btnBuscarConceptos_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub ListaConceptos_ValueChanged(sender As Object, e As EventArgs) Handles ListaConceptos.ValueChanged
        ' Clearing the list, as the other list's handler does, clears nothing else.
        If IsNothing(ListaConceptos.Value) Then Exit Sub

        txtAlumno.Text = Nothing
        txtAlumno.Tag = Nothing
        txtCodFamilia.Text = Nothing
        txtCodFamilia.Tag = Nothing
        txtGrupoId.Text = Nothing
        txtGrupoId.Tag = Nothing
        ' Clearing the cycle list fires ListaCiclos_ValueChanged, whose Nothing check stops it
        ' from clearing this list in return.
        ListaCiclos.Value = Nothing
        txtFechaInicio.Value = Nothing
        txtFechaFin.Value = Nothing

    End Sub

    Private Sub ListaCiclos_ValueChanged(sender As Object, e As EventArgs) Handles ListaCiclos.ValueChanged
        ' Clearing the list, as the other list's handler does, clears nothing else.
        If IsNothing(ListaCiclos.Value) Then Exit Sub

        txtAlumno.Text = Nothing
        txtAlumno.Tag = Nothing
        txtCodFamilia.Text = Nothing
        txtCodFamilia.Tag = Nothing
        txtGrupoId.Text = Nothing
        txtGrupoId.Tag = Nothing
        ' Setting the concept list to Nothing fires ListaConceptos_ValueChanged, which returns at
        ' once on its Nothing check, so the cycle just chosen stays selected.
        ListaConceptos.Value = Nothing
        txtFechaInicio.Value = Nothing
        txtFechaFin.Value = Nothing

    End Sub

End Class
