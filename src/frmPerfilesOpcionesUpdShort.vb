''' <summary>
''' Changes the agregar, actualizar and eliminar rights of one profile option. The caller sets
''' lblAccion to "MODIFICAR" and lblId to the perfil_opcion_id before the form loads.
''' </summary>
Public Class frmPerfilesOpcionesUpdShort

    Public Sub CargarDatos()
        Try
            ' lblId must hold a number CShort accepts; otherwise the Catch shows the message and the
            ' form stays blank.
            Dim fila As seguridadDS.Seguridad_Perfiles_OpcionesRow = Me.SeguridadDS.Seguridad_Perfiles_Opciones.FindByperfil_opcion_id(CShort(lblId.Text))
            ' With no matching row the controls stay empty.
            If fila Is Nothing Then Exit Sub

            ListaPerfiles.Value = fila("perfil_id")
            ListaOpciones.Value = fila("opcion_id")
            checkAgregar.Checked = Not fila.IsagregarNull AndAlso fila.agregar
            checkActualizar.Checked = Not fila.IsactualizarNull AndAlso fila.actualizar
            checkEliminar.Checked = Not fila.IseliminarNull AndAlso fila.eliminar
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmPerfilesOpcionesUpdShort_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The lists are filled before CargarDatos so the combos can show the loaded ids.
            Me.Seguridad_PerfilesTableAdapter.Fill(Me.SeguridadDS.Seguridad_Perfiles)
            Me.Soporte_OpcionesTableAdapter.Fill(Me.SeguridadDS.Soporte_Opciones)
            Me.Seguridad_Perfiles_OpcionesTableAdapter.Fill(Me.SeguridadDS.Seguridad_Perfiles_Opciones)

            If lblAccion.Text = "MODIFICAR" Then
                Call CargarDatos()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmPerfilesOpcionesUpdShort_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.F2 Then btnGuardar.PerformClick()
            If e.KeyCode = Keys.Escape Then Me.Close()
            ' KeyPreview is on, so Enter moves focus to the next control.
            If e.KeyCode = Keys.Enter Then SendKeys.SendWait("{TAB}")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try
            If lblAccion.Text = "MODIFICAR" Then
                Dim fila As seguridadDS.Seguridad_Perfiles_OpcionesRow = Me.SeguridadDS.Seguridad_Perfiles_Opciones.FindByperfil_opcion_id(CShort(lblId.Text))
                If fila Is Nothing Then
                    MsgBox("Al parecer esta ingresando un valor inválido", MsgBoxStyle.Information, "Verifique")
                    Exit Sub
                End If

                fila.agregar = checkAgregar.Checked
                fila.actualizar = checkActualizar.Checked
                fila.eliminar = checkEliminar.Checked
                Me.Seguridad_Perfiles_OpcionesTableAdapter.Update(fila)

                MsgBox("Se ha realizado el proceso de asignación", MsgBoxStyle.Information, "ALTA DE REGISTROS")
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
