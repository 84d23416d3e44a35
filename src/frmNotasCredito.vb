' Shows the credit notes from the Vw_Consulta_Notas_Credito view of CobrosDS in a grid and opens a
' form for adding new ones. On load the grid is filled, then ValidaSeguridad applies the profile's
' permission flags to grid editing and to the Add button, even if filling failed. Adding opens a
' modal form and refills the grid once it closes.
Imports System.Data.Sql
Imports System.Data.SqlClient
Public Class frmNotasCredito
    Dim sqlConnection1 As New System.Data.SqlClient.SqlConnection(My.Settings.garsazaCS)
    Dim sqlConnection2 As New System.Data.SqlClient.SqlConnection(My.Settings.garsazaCS)
    Public Sub ValidaSeguridad()
        Try
            ' The g_Deja_* flags are read only after this call runs for this form's name and the
            ' user's profile.
            g_valida_acceso(Me.Name.ToString, appUserPerfil)
            Dim BindingNavigator As New System.Windows.Forms.BindingNavigator
            Dim grid As New Infragistics.Win.UltraWinGrid.UltraGrid
            ' Me.Controls holds only the form's direct children, so grids or navigators placed
            ' inside panels or other containers are not restricted.
            For Each ctl In Me.Controls
                If TypeOf ctl Is Infragistics.Win.UltraWinGrid.UltraGrid Then
                    grid = ctl
                    If Not g_Deja_Eliminar Then

                        ' Only band 0, the top-level rows, gets the restriction.
                        grid.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False

                    End If
                    If Not g_Deja_Agregar Then
                        grid.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                    End If
                    If Not g_Deja_Modificar Then
                        grid.DisplayLayout.Bands(0).Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
                    End If
                End If
                If TypeOf ctl Is System.Windows.Forms.BindingNavigator Then
                    BindingNavigator = ctl
                    If Not g_Deja_Eliminar Then

                    End If
                    If Not g_Deja_Agregar Then
                        ' The Add button is disabled only when a BindingNavigator sits directly on
                        ' the form.
                        Me.btnAgregar.Enabled = False
                    End If
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmNotasCredito_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Vw_Consulta_Notas_CreditoTableAdapter.Fill(Me.CobrosDS.Vw_Consulta_Notas_Credito)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs from Finally so the permission restrictions are applied even when the fill
            ' throws.
            ValidaSeguridad()
        End Try
    End Sub


    Private Sub Vw_Consulta_Notas_CreditoUltraGrid_DoubleClickRow(sender As Object, e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles Vw_Consulta_Notas_CreditoUltraGrid.DoubleClickRow
        Try
            ' Without modify permission the double-click does nothing. Otherwise it only reloads
            ' the grid from the database.
            If Not g_Deja_Modificar Then
                Exit Sub
            End If
            Me.Vw_Consulta_Notas_CreditoTableAdapter.Fill(Me.CobrosDS.Vw_Consulta_Notas_Credito)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Vw_Consulta_Notas_CreditoUltraGrid_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Vw_Consulta_Notas_CreditoUltraGrid.InitializeLayout
        Vw_Consulta_Notas_CreditoUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub


    Private Sub btnAgregar_Click(sender As System.Object, e As System.EventArgs) Handles btnAgregar.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim objFicha As New frmNotasCreditoAddShort

            objFicha.lblAccion.Text = "AGREGAR"
            ' ShowDialog blocks until the add form closes. The refill that follows then picks up
            ' any note it saved.
            objFicha.ShowDialog()
            objFicha.Dispose()
            Me.Vw_Consulta_Notas_CreditoTableAdapter.Fill(Me.CobrosDS.Vw_Consulta_Notas_Credito)
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            ' Resets the cursor here because an exception skips the reset in the Try block.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
