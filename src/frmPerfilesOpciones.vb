' Lists the options assigned to one security profile and lets the user delete, edit or add them.
' The profile id is read from the form's Tag as a Short. Every action that can change data is
' followed by a FillByPerfil reload, so the grid matches the database. The action can be a direct
' DELETE statement here or one of the edit and add dialogs. Profile 1 is refused for adding and
' deleting, and any exception in a handler is shown in a message box instead of propagating.
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid
Imports System.Collections.Generic

Public Class frmPerfilesOpciones


    ''' <summary>
    ''' Used by the delete handler, opened when a delete runs and closed once the handler finishes.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)
    ''' <summary>
    ''' Tag must already hold a value convertible to Short before the form loads; otherwise CShort
    ''' throws, the error is shown, and the grid stays empty.
    ''' </summary>
    Private Sub frmPerfilesOpciones_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Try
            Me.Vw_Consulta_Perfiles_OpcionesTableAdapter.FillByPerfil(Me.SeguridadDS.Vw_Consulta_Perfiles_Opciones, CShort(Me.Tag))

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        


    End Sub


    Private Sub btnEliminarOpcion_Click(sender As System.Object, e As System.EventArgs) Handles btnEliminarOpcion.Click

        Try


            ' Profile id 1 is refused here and in the add handler, but the double-click edit has
            ' no such check.
            If CShort(Me.Tag) = 1 Then
                MsgBox("Al perfil de administrador no se le puede agregar opciones", MsgBoxStyle.Information, "Verifique")
            Else

                Dim id As String = Nothing
                If Me.Vw_Consulta_Perfiles_OpcionesUltraGrid.Selected.Rows.Count = 0 Then
                    MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                    Cursor = Cursors.Default
                    Exit Sub
                Else
                    Dim tool_option As Integer = 0

                    tool_option = MsgBox("Confirma la eliminación de registro(s)", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Verifique")
                    If tool_option = MsgBoxResult.Yes Then


                        ' The selected ids are copied into a list first because each pass reloads
                        ' the view, which can replace the grid rows and the selection being
                        ' walked.
                        Dim ids As New List(Of String)
                        For Each selRow As UltraGridRow In Me.Vw_Consulta_Perfiles_OpcionesUltraGrid.Selected.Rows
                            ids.Add(selRow.Cells("perfil_opcion_id").Value)
                        Next
                        ' The outer id variable is reused as the loop variable. A non-numeric id
                        ' only shows a message and the loop moves on, so with three selected rows
                        ' of which one is invalid, two are deleted and one message appears.
                        For Each id In ids

                            If IsNumeric(id) Then

                                ' The connection is opened on the first valid id and kept open
                                ' across later passes until the Finally block closes it.
                                If sqlConnection1.State = ConnectionState.Closed Then
                                    sqlConnection1.Open()
                                End If

                                Using command As New SqlCommand()
                                    command.Connection = sqlConnection1
                                    command.CommandText = "DELETE FROM Seguridad_Perfiles_Opciones " & _
                                                    "WHERE perfil_opcion_id = @perfil_opcion_id"
                                    command.Parameters.AddWithValue("@perfil_opcion_id", id)
                                    command.CommandType = CommandType.Text
                                    command.ExecuteNonQuery()
                                End Using

                                ' The refresh runs after every single delete, so n selected rows
                                ' cause n reloads.
                                Me.Vw_Consulta_Perfiles_OpcionesTableAdapter.FillByPerfil(Me.SeguridadDS.Vw_Consulta_Perfiles_Opciones, CShort(Me.Tag))
                            Else
                                MsgBox("Al parecer esta ingresando un valor inválido", MsgBoxStyle.Information)
                            End If
                        Next

                    End If
                End If
            End If
           

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlConnection1.Close()
        End Try

    End Sub

    Private Sub Vw_Consulta_Perfiles_OpcionesUltraGrid_DoubleClickRow(sender As Object, e As DoubleClickRowEventArgs) Handles Vw_Consulta_Perfiles_OpcionesUltraGrid.DoubleClickRow

        Try

            ' The edit dialog receives the row's id as label text along with the "MODIFICAR"
            ' action. The grid is reloaded after it closes, whatever the user did there.
            Using modif_dialog As New frmPerfilesOpcionesUpdShort()
                modif_dialog.lblAccion.Text = "MODIFICAR"
                modif_dialog.lblId.Text = e.Row.Cells("perfil_opcion_id").Value
                modif_dialog.ShowDialog()
            End Using

            Me.Vw_Consulta_Perfiles_OpcionesTableAdapter.FillByPerfil(Me.SeguridadDS.Vw_Consulta_Perfiles_Opciones, CShort(Me.Tag))

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Vw_Consulta_Perfiles_OpcionesUltraGrid_InitializeLayout(sender As Object, e As InitializeLayoutEventArgs) Handles Vw_Consulta_Perfiles_OpcionesUltraGrid.InitializeLayout
        ' ResizeAllColumns fits every column to the grid's width, so columns stretch or shrink
        ' rather than scroll.
        Vw_Consulta_Perfiles_OpcionesUltraGrid.DisplayLayout.AutoFitStyle = AutoFitStyle.ResizeAllColumns

    End Sub

    Private Sub btnAgregarOpcion_Click(sender As System.Object, e As System.EventArgs) Handles btnAgregarOpcion.Click

        Try
            If CShort(Me.Tag) = 1 Then
                MsgBox("Al perfil de administrador no se le puede agregar opciones", MsgBoxStyle.Information, "Verifique")
            Else
                ' The add dialog gets only the "AGREGAR" action and no profile id from this form.
                Using modif_dialog_add As New frmPerfilesOpcionesAddShort()
                    modif_dialog_add.lblAccion.Text = "AGREGAR"
                    modif_dialog_add.ShowDialog()
                End Using
                Me.Vw_Consulta_Perfiles_OpcionesTableAdapter.FillByPerfil(Me.SeguridadDS.Vw_Consulta_Perfiles_Opciones, CShort(Me.Tag))
            End If

           
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
