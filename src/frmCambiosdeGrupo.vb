''' <summary>
''' Lists group changes in a grid and opens a modal add/edit form for them. On load the grid is
''' filled first and then ValidaSeguridad applies the user's permissions, even if filling fails.
''' Adding and double-click editing both open a dialog whose action label tells it which mode to
''' use. Both refill the grid from the data source after the dialog closes, so saved changes appear.
''' </summary>
Public Class frmCambiosdeGrupo
    Sub ValidaSeguridad()
        Try

            ' Passes this form's name and the user's profile to the access check, which runs
            ' before the g_Deja_* flags below are read.
            g_valida_acceso(Me.Name.ToString, appUserPerfil)

            Dim _navbar As New BindingNavigator
            Dim _ultragrid As New Infragistics.Win.UltraWinGrid.UltraGrid
            ' Only direct child controls are scanned, so a grid or navigator nested inside a panel
            ' is not restricted.
            For Each _obj In Me.Controls
                If TypeOf _obj Is Infragistics.Win.UltraWinGrid.UltraGrid Then
                    _ultragrid = _obj
                    If g_Deja_Eliminar = False Then
                        _ultragrid.DisplayLayout.Bands(0).Override.AllowDelete = 2
                    End If
                    If g_Deja_Agregar = False Then
                        _ultragrid.DisplayLayout.Bands(0).Override.AllowAddNew = 2
                    End If
                End If
                If TypeOf _obj Is BindingNavigator Then
                    _navbar = _obj
                    ' The add button is disabled only when a BindingNavigator is a direct child of
                    ' the form.
                    If g_Deja_Agregar = False Then
                        btnAgregar.Enabled = False
                    End If
                End If
            Next



        Catch ex As Exception
            ' On any failure the add button is disabled.
            btnAgregar.Enabled = False
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub frmCambiosdeGrupo_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Vw_Consulta_Cambios_GrupoTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Cambios_Grupo)
            ValidaSeguridad()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Runs again here so permissions still apply when the fill throws.
            ValidaSeguridad()
        End Try
    End Sub

    Private Sub btnAgregar_Click(sender As System.Object, e As System.EventArgs) Handles btnAgregar.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim _newshort As New frmCambiosdeGrupoAddShort
            _newshort.lblAccion.Text = "AGREGAR"
            ' The dialog is modal, so the refill below runs only after it closes.
            _newshort.ShowDialog()
            _newshort.Dispose()
            Me.Vw_Consulta_Cambios_GrupoTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Cambios_Grupo)
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Vw_Consulta_Cambios_GrupoUltraGrid_DoubleClickRow(sender As Object, e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles Vw_Consulta_Cambios_GrupoUltraGrid.DoubleClickRow
        Try
            ' Without modify permission, a double-click does nothing.
            If g_Deja_Modificar = False Then
                Exit Sub
            End If
            Me.Cursor = Cursors.WaitCursor
            Dim _newshort As New frmCambiosdeGrupoAddShort
            _newshort.lblAccion.Text = "MODIFICAR"
            ' The clicked row's cambio_id tells the dialog which record to edit.
            _newshort.lblId.Text = e.Row.Cells("cambio_id").Value
            _newshort.ShowDialog()
            _newshort.Dispose()
            Me.Vw_Consulta_Cambios_GrupoTableAdapter.Fill(Me.ConsultasDS.Vw_Consulta_Cambios_Grupo)
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Vw_Consulta_Cambios_GrupoUltraGrid_InitializeLayout(sender As System.Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Vw_Consulta_Cambios_GrupoUltraGrid.InitializeLayout
        Me.Vw_Consulta_Cambios_GrupoUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub
End Class
