' Lists the subject and group assignments of one teacher, whose integer id the caller puts in the
' form's Tag, and lets the user add or delete them. Loading, adding and deleting each end by
' refilling the view table through FillByMaestro with that Tag, so the grid shows the database
' after every change. Adding opens a dialog given the same Tag; deleting runs a parameterized
' DELETE. Errors appear in a message box instead of propagating.
Imports System.Data.SqlClient

Public Class frmUsuariosMaterias

  ''' <summary>
  ''' Used only by deletes: opened on the first one and closed when the form closes.
  ''' </summary>
  Private sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)

  Private Sub frmUsuariosMaterias_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    Try
      ' CInt(Me.Tag) throws if Tag was not set to a number; the catch shows the message and the
      ' grid stays empty.
      Me.Vw_Consulta_Grupos_Materias_MaestrosTableAdapter.FillByMaestro(Me.ConsultasDS.Vw_Consulta_Grupos_Materias_Maestros, CInt(Me.Tag))
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  Private Sub Vw_Consulta_Grupos_Materias_MaestrosUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.InitializeLayout
    Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
  End Sub

  Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
    Try
      Dim Formulario As New frmUsuariosMateriasAddShort
      ' The dialog gets the same teacher id, so what it adds belongs to this teacher.
      Formulario.Tag = CInt(Me.Tag)
      Formulario.lblAccion.Text = "AGREGAR"
      Formulario.ShowDialog()
      ' Runs once the modal dialog returns, whether or not anything was saved.
      Me.Vw_Consulta_Grupos_Materias_MaestrosTableAdapter.FillByMaestro(Me.ConsultasDS.Vw_Consulta_Grupos_Materias_Maestros, CInt(Me.Tag))
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
    Try
      Dim Respuesta As Integer
      Dim ID As String = Nothing
      Dim Comando As SqlCommand

      If Me.Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.Selected.Rows.Count = 0 Then
        MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
        Me.Cursor = Cursors.Default
        Exit Sub
      End If

      Respuesta = 0
      Respuesta = MsgBox("Confirma la eliminación de registro(s)", CType(MsgBoxStyle.Question + MsgBoxStyle.YesNo, MsgBoxStyle), "Verifique")

      If Respuesta = MsgBoxResult.Yes Then
        ' Only the first selected row's maestro_asignacion_id is deleted, one assignment per click.
        ID = CStr(Me.Vw_Consulta_Grupos_Materias_MaestrosUltraGrid.Selected.Rows(0).Cells("maestro_asignacion_id").Value)

        ' A value that is not numeric skips the DELETE and only shows a notice.
        If IsNumeric(ID) Then
          ' The connection stays open across clicks, so it is opened only while closed.
          If sqlConnection1.State = ConnectionState.Closed Then
            sqlConnection1.Open()
          End If
          Comando = New SqlCommand
          Comando.Connection = sqlConnection1
          Comando.CommandText = "DELETE FROM Grupos_Materias_Maestros WHERE maestro_asignacion_id = @maestro_asignacion_id"
          Comando.Parameters.AddWithValue("@maestro_asignacion_id", ID)
          Comando.CommandType = CommandType.Text
          Comando.ExecuteNonQuery()
          Me.Vw_Consulta_Grupos_Materias_MaestrosTableAdapter.FillByMaestro(Me.ConsultasDS.Vw_Consulta_Grupos_Materias_Maestros, CInt(Me.Tag))
        Else
          MsgBox("Al parecer esta ingresando un valor inválido", MsgBoxStyle.Information)
        End If
      End If
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  Private Sub frmUsuariosMaterias_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
    ' Calling Close on a SqlConnection that was never opened does nothing.
    sqlConnection1.Close()
  End Sub
End Class
