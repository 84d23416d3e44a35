' Shows teacher and coordinator task records in a grid filled from a dataset table adapter,
' exports that grid to an Excel workbook, and saves the stored file of a chosen task to disk. On
' load, the user's profile decides whether all rows are filled or only the rows tied to the
' current user as coordinator, and the same choice runs again after each download. ValidaSeguridad
' then applies the add and delete flags to the form's grids. A download reads the task's file
' bytes into the form-level buffer and writes them to the path the user picks.
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid
Imports System.IO

Public Class frmCoordinadoresMaestrosTareas

    ''' <summary>
    ''' Shared by download clicks; it is opened only when found closed, so later clicks reuse it.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)
    ''' <summary>
    ''' Filled by the read loop in btnDescargar_Click with the archivo column of the chosen task,
    ''' then written out as the downloaded file.
    ''' </summary>
    Dim bytes As Byte()

    Public Sub ValidaSeguridad()
        Try
            g_valida_acceso(Me.Name.ToString, appUserPerfil)
            Dim bindingClientes As New BindingNavigator
            Dim gridClientes As New UltraGrid
            ' Only direct children of the form are scanned, so grids or navigators placed inside
            ' panels or other containers are not reached.
            For Each ctrl In Me.Controls
                If TypeOf ctrl Is UltraGrid Then
                    gridClientes = CType(ctrl, UltraGrid)
                    ' Only band 0, the root band, is restricted; any child bands keep their own
                    ' add and delete settings.
                    If Not g_Deja_Eliminar Then gridClientes.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                    If Not g_Deja_Agregar Then gridClientes.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                End If

                If TypeOf ctrl Is BindingNavigator Then
                    bindingClientes = CType(ctrl, BindingNavigator)
                    If Not g_Deja_Eliminar Then
                    End If
                    If Not g_Deja_Agregar Then
                    End If
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub frmCoordinadoresMaestrosTareas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' ADMINISTRADOR and DIRECTOR ACADEMICO load every row; any other profile loads only
            ' the rows matched by FillByCoordinador with appUser.
            If appUserPerfil = "ADMINISTRADOR" Or appUserPerfil = "DIRECTOR ACADEMICO" Then
                Me.Vw_Consulta_Maestros_Coordinadores_TareasTableAdapter.Fill(Me.TareasAlumnosDS.Vw_Consulta_Maestros_Coordinadores_Tareas)
            Else
                Me.Vw_Consulta_Maestros_Coordinadores_TareasTableAdapter.FillByCoordinador(Me.TareasAlumnosDS.Vw_Consulta_Maestros_Coordinadores_Tareas, appUser)
            End If
            Me.ValidaSeguridad()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Permissions are still applied when the fill fails, so the grid restrictions hold
            ' even with no data.
            Me.ValidaSeguridad()
        End Try
    End Sub

    Private Sub Vw_Consulta_Maestros_Coordinadores_TareasUltraGrid_InitializeLayout(sender As Object, e As InitializeLayoutEventArgs) Handles Vw_Consulta_Maestros_Coordinadores_TareasUltraGrid.InitializeLayout
        ' Columns are resized together to fill the grid's width instead of keeping their own
        ' widths.
        Vw_Consulta_Maestros_Coordinadores_TareasUltraGrid.DisplayLayout.AutoFitStyle = AutoFitStyle.ResizeAllColumns
    End Sub

    Private Sub btnExportar_Click(sender As Object, e As EventArgs) Handles btnExportar.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim fichero As New SaveFileDialog
            fichero.Title = "Ingrese el nombre del archivo a generar"
            fichero.Filter = "Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
            fichero.ShowDialog()
            ' The dialog's result is not checked; a cancel leaves FileName empty, and this test
            ' then skips the export.
            If fichero.FileName <> "" Then
                UltraGridExcelExporter1.Export(Me.Vw_Consulta_Maestros_Coordinadores_TareasUltraGrid, fichero.FileName, Infragistics.Documents.Excel.WorkbookFormat.Excel2007)
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnDescargar_Click(sender As Object, e As EventArgs) Handles btnDescargar.Click
        Try
            Dim strTarea_id As String = Nothing
            ' A selected row is required, while the task id and file name below are read from
            ' ActiveRow.
            If Me.Vw_Consulta_Maestros_Coordinadores_TareasUltraGrid.Selected.Rows.Count = 0 Then
                MsgBox("Debe seleccionar un registro", MsgBoxStyle.Information, "Verifique")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            Dim respuesta As Integer = 0
            respuesta = MsgBox("Confirma la descarga del documento", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Verifique")
            If respuesta = MsgBoxResult.Yes Then
                strTarea_id = Me.Vw_Consulta_Maestros_Coordinadores_TareasUltraGrid.ActiveRow.Cells.Item("tarea_id").Value
                ' Guards the query parameter: for example, a cell value of "42" passes and is sent
                ' below as 42.0 through CDbl, while text such as "abc" shows the invalid-value
                ' message.
                If IsNumeric(strTarea_id) Then
                    If sqlConnection1.State = ConnectionState.Closed Then sqlConnection1.Open()
                    Dim comando As New SqlCommand()
                    Dim da As SqlCommand = New SqlCommand()
                    da.CommandText = "SELECT archivo FROM Alumnos_Tareas WHERE tarea_id = @tarea_id"
                    da.Parameters.AddWithValue("@tarea_id", strTarea_id)
                    da.Connection = sqlConnection1
                    da.CommandType = CommandType.Text
                    Dim result As Byte() = da.ExecuteScalar
                    Dim cmd As New SqlCommand("select tarea_id, aspecto_mat_id, clave, descripcion, fecha_entrega, archivo, archivo_dsc, url from Alumnos_Tareas where tarea_id = @tarea_id", Me.sqlConnection1)
                    cmd.Parameters.AddWithValue("@tarea_id", CDbl(strTarea_id))
                    Dim dr As SqlDataReader
                    dr = cmd.ExecuteReader
                    Do While dr.Read
                        ' Index 5 is archivo in the select list; a database null becomes Nothing,
                        ' and IIf evaluates both branches before choosing.
                        bytes = IIf(IsDBNull(dr(5)) = True, Nothing, dr(5))
                    Loop
                    dr.Close()
                    Dim arrayBytesImage As Byte() = bytes
                    Dim abrir As New SaveFileDialog
                    abrir.Title = "Descargar Archivo"
                    abrir.FileName = Me.Vw_Consulta_Maestros_Coordinadores_TareasUltraGrid.ActiveRow.Cells.Item("archivo_dsc").Value
                    ' Cancelling the save dialog leaves without writing a file or refilling the
                    ' grid.
                    If abrir.ShowDialog() <> DialogResult.OK Then
                        Exit Sub
                    End If
                    Dim pdf As String = Application.StartupPath & "\" & Me.Vw_Consulta_Maestros_Coordinadores_TareasUltraGrid.ActiveRow.Cells.Item("archivo_dsc").Value
                    ' FileMode.Create overwrites any existing file at the chosen path.
                    Using FILE = New IO.FileStream(abrir.FileName, IO.FileMode.Create, IO.FileAccess.Write)
                        FILE.Write(arrayBytesImage, 0, arrayBytesImage.Length)
                        FILE.Flush()
                        FILE.Close()
                        MsgBox("Descarga Realizada", MsgBoxStyle.Information, "Verifique el archivo")
                    End Using

                    ' Refills the grid with the same profile rule used by the load handler.
                    If appUserPerfil = "ADMINISTRADOR" Or appUserPerfil = "DIRECTOR ACADEMICO" Then
                        Me.Vw_Consulta_Maestros_Coordinadores_TareasTableAdapter.Fill(Me.TareasAlumnosDS.Vw_Consulta_Maestros_Coordinadores_Tareas)
                    Else
                        Me.Vw_Consulta_Maestros_Coordinadores_TareasTableAdapter.FillByCoordinador(Me.TareasAlumnosDS.Vw_Consulta_Maestros_Coordinadores_Tareas, appUser)
                    End If

                Else
                    MsgBox("Al parecer esta ingresando un valor inválido", MsgBoxStyle.Information)
                End If

            End If
        Catch ex As Exception
            ' Any database, cast or file error ends the download here with only its message shown.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
