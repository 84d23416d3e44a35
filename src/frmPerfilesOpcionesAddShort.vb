''' <summary>
''' Adds an option (Soporte_Opciones) to a profile in Seguridad_Perfiles_Opciones with its agregar,
''' actualizar and eliminar rights. The caller sets lblAccion to "AGREGAR"; the profile and the
''' option are chosen here.
''' </summary>
Public Class frmPerfilesOpcionesAddShort

    Private Function f_valida_ingreso() As Boolean
        f_valida_ingreso = True
        Try
            If IsNothing(ListaPerfiles.Value) Then
                MsgBox("Debe seleccionar un perfil", MsgBoxStyle.Information, "Verifique")
                Return False
            End If
            ' Profile 1 is the administrator profile, which frmPerfilesOpciones never changes.
            If CShort(ListaPerfiles.Value) = 1 Then
                MsgBox("Al perfil de administrador no se le puede agregar opciones", MsgBoxStyle.Information, "Verifique")
                Return False
            End If
            If IsNothing(ListaOpciones.Value) Then
                MsgBox("Debe seleccionar una opción", MsgBoxStyle.Information, "Verifique")
                Return False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    Private Sub frmPerfilesOpcionesAddShort_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.Seguridad_PerfilesTableAdapter.Fill(Me.SeguridadDS.Seguridad_Perfiles)
            Me.Soporte_OpcionesTableAdapter.Fill(Me.SeguridadDS.Soporte_Opciones)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmPerfilesOpcionesAddShort_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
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
            If lblAccion.Text = "AGREGAR" Then
                If Not f_valida_ingreso() Then
                    Exit Sub
                End If

                Me.Seguridad_Perfiles_OpcionesTableAdapter.Insert(CShort(ListaPerfiles.Value), CShort(ListaOpciones.Value), checkAgregar.Checked, checkActualizar.Checked, checkEliminar.Checked)

                MsgBox("Se ha realizado el proceso de asignación", MsgBoxStyle.Information, "ALTA DE REGISTROS")
                Me.Close()
            End If
        Catch ex As Exception
            ' A profile holds each option once.
            If ex.Message.ToString.ToUpper.Contains("DUPLICATE") Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            Else
                MsgBox(ex.Message)
            End If
        End Try
    End Sub

End Class
