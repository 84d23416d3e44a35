''' <summary>
''' Fills a grid with rows from the Seguridad_Perfiles table when the form loads, and sizes the
''' columns to fit. A button opens the profile-options dialog modally for the active row, passing
''' that row's perfil_id in the dialog's Tag. After the dialog closes, the table is refilled. Errors
''' are shown in message boxes, so the form stays open.
''' </summary>
Public Class frmPerfiles

    Private Sub frmPerfiles_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Seguridad_PerfilesTableAdapter.Fill(Me.SeguridadDS.Seguridad_Perfiles)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try
    End Sub

    Private Sub Seguridad_PerfilesUltraGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Seguridad_PerfilesUltraGrid.InitializeLayout
        Seguridad_PerfilesUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub btnPerfilOpciones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPerfilOpciones.Click
        Dim exifPerfilOpciones As frmPerfilesOpciones
        Dim intPerfilOpcion As Integer

        Try
            Dim intPerfilID As Integer = 0

            ' Exit early when nothing is selected, because there is no row to open options for.
            If Me.Seguridad_PerfilesUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            intPerfilOpcion = 0

            ' Value is converted implicitly to Integer. A null cell throws here and the Catch
            ' block shows the message.
            intPerfilID = Me.Seguridad_PerfilesUltraGrid.ActiveRow.Cells("perfil_id").Value

            If IsNumeric(intPerfilID) = True Then
                exifPerfilOpciones = New frmPerfilesOpciones
                exifPerfilOpciones.Tag = intPerfilID
                exifPerfilOpciones.ShowDialog()
                exifPerfilOpciones.Dispose()
                ' Refill after the dialog closes, so changes made there show in the grid.
                Me.Seguridad_PerfilesTableAdapter.Fill(Me.SeguridadDS.Seguridad_Perfiles)
            Else
                MsgBox("Al parecer esta ingresando un valor inválido", MsgBoxStyle.Information, )
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub

    Private Sub btnAgregar_Click(sender As Object, e As EventArgs)

    End Sub
End Class
