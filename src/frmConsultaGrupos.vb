' Lookup dialog that loads the group query view into a grid, lets the user filter and move through
' it from the keyboard, and hands back the chosen row's grupo_id in the form's Tag. Picking a row
' by double-click or Enter sets tSeleccionoAlgo before Close. The Deactivate and Leave handlers
' then keep Tag and otherwise reset it to Nothing. A caller reading Tag after the dialog closes
' therefore gets Nothing when no row was picked.
Imports System.Data.SqlClient
Public Class frmConsultaGrupos

  ''' <summary>
  ''' Set only when a row is picked; read by the Deactivate, Leave and Escape paths to decide
  ''' whether Tag survives.
  ''' </summary>
  Dim tSeleccionoAlgo As Boolean = False

  Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)
 
  Private Sub frmConsultaGrupos_Deactivate(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Deactivate
    Try
      ' Without a pick, any Tag value is dropped so the caller cannot read a stale id.
      If tSeleccionoAlgo = False Then Me.Tag = Nothing
    Catch Ex As Exception
    End Try
  End Sub
  
  Private Sub frmConsultaGrupos_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Leave
    Try
      If tSeleccionoAlgo = False Then Me.Tag = Nothing
    Catch Ex As Exception
    End Try
  End Sub

  Private Sub frmConsultaGrupos_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

    Try

      ' On failure the message is shown and the form stays open with an empty grid.
      Me.Vw_Consulta_GruposTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Grupos)

    Catch ex As Exception

      MsgBox(ex.Message)

    End Try

  End Sub
  

  Private Sub frmConsultaGrupos_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Shown

    'FilterUIType = FilterRow

    Me.Vw_Consulta_GruposUltraGrid.ActiveCell = Me.Vw_Consulta_GruposUltraGrid.Rows.FilterRow.Cells(Me.Vw_Consulta_GruposUltraGrid.DisplayLayout.Bands(0).Columns("Grupo_Dsc"))
    ' Puts the cursor in the Grupo_Dsc filter cell so typing filters the list at once.
    Me.Vw_Consulta_GruposUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.EnterEditMode, False, False)
    Me.Vw_Consulta_GruposUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.PrevRow, False, False)

  End Sub

  Private Sub Vw_Consulta_GruposUltraGrid_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles Vw_Consulta_GruposUltraGrid.DoubleClickRow
    Try
      ' The flag must be set before Close, because closing raises Deactivate, which would
      ' otherwise clear Tag.
      tSeleccionoAlgo = True
      Me.Tag = e.Row.Cells("grupo_id").Value
      Me.Close()
    Catch ex As Exception
    End Try
  End Sub

  Private Sub Vw_Consulta_GruposUltraGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Vw_Consulta_GruposUltraGrid.InitializeLayout
    ' Columns are stretched or shrunk to fill the grid width.
    Me.Vw_Consulta_GruposUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
  End Sub

  
  Private Sub Vw_Consulta_GruposUltraGrid_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Vw_Consulta_GruposUltraGrid.KeyDown

    ' Each arrow key first leaves edit mode so the grid, not the filter cell's editor, acts on it.
    Select Case e.KeyValue

      Case Keys.Up
        'Para seleccionar el registro anterior
        Me.Vw_Consulta_GruposUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode, False, False)
        Me.Vw_Consulta_GruposUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.AboveCell, False, False)
        e.Handled = True

      Case Keys.Down
        'Para seleccionar el siguiente registro
        Me.Vw_Consulta_GruposUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode, False, False)
        Me.Vw_Consulta_GruposUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.BelowCell, False, False)
        e.Handled = True

      Case Keys.Right
        Me.Vw_Consulta_GruposUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode, False, False)
        Me.Vw_Consulta_GruposUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExpandRow, False, False)
        e.Handled = True

      Case Keys.Left
        Me.Vw_Consulta_GruposUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.ExitEditMode, False, False)
        Me.Vw_Consulta_GruposUltraGrid.PerformAction(Infragistics.Win.UltraWinGrid.UltraGridAction.CollapseRow, False, False)
        e.Handled = True

      Case Keys.Enter
        ' Enter on the filter row or with no active row does nothing and leaves the key unhandled.
        If Me.Vw_Consulta_GruposUltraGrid.ActiveRow Is Nothing OrElse Me.Vw_Consulta_GruposUltraGrid.ActiveRow.IsFilterRow Then Exit Sub
        Me.Tag = Me.Vw_Consulta_GruposUltraGrid.ActiveRow.Cells("grupo_id").Value
        tSeleccionoAlgo = True
        Me.Close()
        e.Handled = True

      Case Keys.Escape
        ' Escape closes without a pick; Tag is kept only if a row was already chosen.
        If tSeleccionoAlgo = False Then Me.Tag = Nothing
        Me.Close()

    End Select
  End Sub
End Class
