' Part of a Windows Forms form that shows one family's record from the Familias table: father,
' mother and guardian details, billing data and a checkbox flag. On load it fills the
' civil-status, responsible and profession lookup lists. Only when the action label reads
' "MODIFICAR" does it then read the row whose id is in lblId and copy each column into its
' control. Keyboard handling makes F2 press the save button, Escape close the form and Enter act
' as Tab. A helper accepts an email string only when pattern matches cover all of it.
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports garsaza.Vistas
Imports garsaza.VariablesGlobales
Imports garsaza.Institucion
Imports garsaza.Publicas

Imports System.Data
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinSchedule
Imports Infragistics.Win.UltraWinToolbars
Imports System.Data.OleDb

Partial Public Class frmFamilasAddShort
    Inherits System.Windows.Forms.Form

    Private Function email_bien_escrito(ByVal email As String) As Boolean
        Dim expr As String
        expr = "\w+([-+.']\w+)*@\w+([-.]\w+)*\.\w+([-.]\w+)*"
        If System.Text.RegularExpressions.Regex.IsMatch(email, expr) Then
            If System.Text.RegularExpressions.Regex.Replace(email, expr, String.Empty).Length = 0 Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Opens the form's connection only when it is closed, then copies the selected row into the
    ''' controls by column ordinal. The index in each line must stay in step with the position of
    ''' its column in the select list. If no row matches, the controls keep whatever they already
    ''' held. If several rows match, the last one read wins. Any error, including a non-numeric
    ''' lblId, is shown in a message box.
    ''' </summary>
    Public Sub CargaDatos()
        Try
            If sqlConnection1.State = ConnectionState.Closed Then
                sqlConnection1.Open()
            End If
            ' The id passes through CInt before being joined into the SQL text, so text in lblId
            ' that is not a number throws here, before the command runs.
            Dim sqlCommand As New SqlCommand("select codigo_alterno, padre_nombres, padre_celular, padre_profesion_id, padre_estado_civil, padre_empresa, padre_empresa_telefono, padre_direccion_casa, padre_email, madre_nombres, madre_celular, madre_profesion_id, madre_estado_civil, madre_empresa, madre_empresa_telefono, madre_direccion_casa, madre_email, encargado_nombres, encargado_celular, encargado_profesion_id, encargado_estado_civil, encargado_empresa, encargado_empresa_telefono, encargado_direccion_casa, encargado_email, responsable_cuenta, factura_nombre, factura_nit, factura_direccion, padre_casa_telefono, padre_empresa_direccion, madre_casa_telefono, madre_empresa_direccion, encargado_casa_telefono, encargado_empresa_direccion, padre_dpi, madre_dpi , encargado_dpi, no_mostrar_notas from Familias where familia_id = " & CStr(CInt(lblId.Text)), sqlConnection1)
            Dim sqlDatareader As SqlDataReader
            sqlDatareader = sqlCommand.ExecuteReader
            While sqlDatareader.Read
                ' Each IIf turns a database null into Nothing. Assigning Nothing to a TextBox's
                ' Text leaves the box empty rather than failing.
                txtCodigoAlterno.Text = IIf(IsDBNull(sqlDatareader(0)) = True, Nothing, sqlDatareader(0))
                txtPadreNombres.Text = IIf(IsDBNull(sqlDatareader(1)) = True, Nothing, sqlDatareader(1))
                txtCelularPadre.Text = IIf(IsDBNull(sqlDatareader(2)) = True, Nothing, sqlDatareader(2))
                ' The stored id goes straight into Value. This relies on the list's data already
                ' being filled by the Load handler.
                ListaProfesionesPadre.Value = IIf(IsDBNull(sqlDatareader(3)) = True, Nothing, sqlDatareader(3))
                ListaEstadosCivilesPadre.Value = IIf(IsDBNull(sqlDatareader(4)) = True, Nothing, sqlDatareader(4))
                txtEmpresaPadre.Text = IIf(IsDBNull(sqlDatareader(5)) = True, Nothing, sqlDatareader(5))
                txtTelefonoEmpresaPadre.Text = IIf(IsDBNull(sqlDatareader(6)) = True, Nothing, sqlDatareader(6))
                txtResidenciaPadre.Text = IIf(IsDBNull(sqlDatareader(7)) = True, Nothing, sqlDatareader(7))
                txtEmailPadre.Text = IIf(IsDBNull(sqlDatareader(8)) = True, Nothing, sqlDatareader(8))
                txtMadreNombres.Text = IIf(IsDBNull(sqlDatareader(9)) = True, Nothing, sqlDatareader(9))
                txtCelularMadre.Text = IIf(IsDBNull(sqlDatareader(10)) = True, Nothing, sqlDatareader(10))
                ListaProfesionesMadre.Value = IIf(IsDBNull(sqlDatareader(11)) = True, Nothing, sqlDatareader(11))
                ListaEstadosCivilesMadre.Value = IIf(IsDBNull(sqlDatareader(12)) = True, Nothing, sqlDatareader(12))
                txtEmpresaMadre.Text = IIf(IsDBNull(sqlDatareader(13)) = True, Nothing, sqlDatareader(13))
                txtTelefonoEmpresaMadre.Text = IIf(IsDBNull(sqlDatareader(14)) = True, Nothing, sqlDatareader(14))
                txtResidenciaMadre.Text = IIf(IsDBNull(sqlDatareader(15)) = True, Nothing, sqlDatareader(15))
                txtEmailMadre.Text = IIf(IsDBNull(sqlDatareader(16)) = True, Nothing, sqlDatareader(16))
                txtEncargadoNombres.Text = IIf(IsDBNull(sqlDatareader(17)) = True, Nothing, sqlDatareader(17))
                txtCelularEncargado.Text = IIf(IsDBNull(sqlDatareader(18)) = True, Nothing, sqlDatareader(18))
                ListaProfesionesEncargado.Value = IIf(IsDBNull(sqlDatareader(19)) = True, Nothing, sqlDatareader(19))
                ListaEstadosCivilesEncargado.Value = IIf(IsDBNull(sqlDatareader(20)) = True, Nothing, sqlDatareader(20))
                txtEmpresaEncargado.Text = IIf(IsDBNull(sqlDatareader(21)) = True, Nothing, sqlDatareader(21))
                txtTelefonoEmpresaEncargado.Text = IIf(IsDBNull(sqlDatareader(22)) = True, Nothing, sqlDatareader(22))
                txtResidenciaEncargado.Text = IIf(IsDBNull(sqlDatareader(23)) = True, Nothing, sqlDatareader(23))
                txtEmailEncargado.Text = IIf(IsDBNull(sqlDatareader(24)) = True, Nothing, sqlDatareader(24))
                ListaResponsables.Value = IIf(IsDBNull(sqlDatareader(25)) = True, Nothing, sqlDatareader(25))
                txtFacturaNombre.Text = IIf(IsDBNull(sqlDatareader(26)) = True, Nothing, sqlDatareader(26))
                txtNit.Text = IIf(IsDBNull(sqlDatareader(27)) = True, Nothing, sqlDatareader(27))
                txtDireccionFactura.Text = IIf(IsDBNull(sqlDatareader(28)) = True, Nothing, sqlDatareader(28))
                txtTelefonoCasaPadre.Text = IIf(IsDBNull(sqlDatareader(29)) = True, Nothing, sqlDatareader(29))
                txtEmpresaDireccionPadre.Text = IIf(IsDBNull(sqlDatareader(30)) = True, Nothing, sqlDatareader(30))
                txtTelefonoCasaMadre.Text = IIf(IsDBNull(sqlDatareader(31)) = True, Nothing, sqlDatareader(31))
                txtEmpresaDireccionMadre.Text = IIf(IsDBNull(sqlDatareader(32)) = True, Nothing, sqlDatareader(32))
                txtTelefonoCasaEncargado.Text = IIf(IsDBNull(sqlDatareader(33)) = True, Nothing, sqlDatareader(33))
                txtEmpresaDireccionEncargado.Text = IIf(IsDBNull(sqlDatareader(34)) = True, Nothing, sqlDatareader(34))
                txtDPIPadre.Text = IIf(IsDBNull(sqlDatareader(35)) = True, Nothing, sqlDatareader(35))
                txtDPIMadre.Text = IIf(IsDBNull(sqlDatareader(36)) = True, Nothing, sqlDatareader(36))
                txtDPIEncargado.Text = IIf(IsDBNull(sqlDatareader(37)) = True, Nothing, sqlDatareader(37))
                ' A null flag becomes Nothing, which converts to False for Checked, so the box is
                ' left unticked.
                checkNoMostrarNotas.Checked = IIf(IsDBNull(sqlDatareader(38)) = True, Nothing, sqlDatareader(38))
            End While
            ' Finally closes the connection again. Closing an already closed SqlConnection does
            ' nothing, so the double close is harmless. Closing the connection also ends the open
            ' reader.
            sqlConnection1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlConnection1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' If any Fill call throws, CargaDatos is skipped and the message is shown. When the action is
    ''' anything other than "MODIFICAR", the data controls stay empty.
    ''' </summary>
    Private Sub frmFamilasAddShort_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The lists are filled before CargaDatos so the stored values find their items.
            Soporte_Estados_CivilesTableAdapter.Fill(SoporteDS.Soporte_Estados_Civiles)
            Soporte_ResponsablesTableAdapter.Fill(SoporteDS.Soporte_Responsables)
            ProfesionesTableAdapter.Fill(ConfiguracionGeneralDS.Profesiones)
            If lblAccion.Text = "MODIFICAR" Then
                CargaDatos()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmFamilasAddShort_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            ' PerformClick runs the same handler as a mouse click on the save button.
            If e.KeyCode = Keys.F2 Then btnGuardar.PerformClick()
            If e.KeyCode = Keys.Escape Then Me.Close()
            ' Enter is marked handled and replaced by a Tab keystroke, so it moves focus to the
            ' next control. SendWait blocks until that Tab has been processed.
            If e.KeyCode = Keys.Enter Then
                e.Handled = True
                SendKeys.SendWait("{TAB}")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closes the form without saving, the same as pressing Escape.
    ''' </summary>
    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub
End Class
