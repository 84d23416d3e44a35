' Saves a family record from this form, inserting a new one or updating an existing one depending
' on the mode text held in lblAccion. The save handler first checks the names, the billing name,
' the tax number and any filled-in e-mail addresses, and stops at the first failure with a message
' box. It then opens the form's sqlConnection1 if it is closed, fills a stored-procedure command
' with the field values, runs it, closes the connection and closes the form. Both branches send
' the same fields, and the update also sends the record id read from lblId. Any exception closes
' the connection and is turned into a user message based on keywords in its text.
Imports FastReport
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports EASendMail

Partial Public Class frmFamilasAddShort
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the exact texts "AGREGAR" and "MODIFICAR" in lblAccion lead to a save; any other value
    ''' falls through both branches, so the click does nothing and shows no message. All validation
    ''' runs before the connection is opened, so rejected input never reaches the database.
    ''' </summary>
    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click

        Try
            ' Insert branch: no id is sent here, so producing the new record's key is left to the
            ' stored procedure.
            If (lblAccion.Text = "AGREGAR") Then
                ' At least one of the three adult names is needed. Len is taken on the untrimmed
                ' text, so a name of only spaces passes this check but is later sent as an empty
                ' string after trimming. For example, "   " has length 3 here but becomes "" in
                ' the parameter.
                If (Len(txtPadreNombres.Text) = 0 And Len(txtMadreNombres.Text) = 0 And Len(txtEncargadoNombres.Text) = 0) Then
                    MsgBox("Debe colocar el nombre de madre, padre o encargado", MsgBoxStyle.Information, "Verifique")
                    Exit Sub
                End If

                ' The billing name and the tax number (next check) are required even though every
                ' other contact field may be left empty.
                If (Len(txtFacturaNombre.Text) = 0) Then
                    MsgBox("Debe asignar un nombre para facturar", MsgBoxStyle.Information, "Verifique")
                    Exit Sub
                End If

                If (Len(txtNit.Text) = 0) Then
                    MsgBox("Debe asignar un número de nit", MsgBoxStyle.Information, "Verifique")
                    Exit Sub
                End If

                ' E-mails are optional; the format check runs only on non-empty boxes, in the
                ' order guardian, mother, father, and only the first bad one is reported. The raw
                ' text is checked, not the trimmed value that is later saved.
                If (txtEmailEncargado.Text.Length <> 0) Then
                    If (email_bien_escrito(txtEmailEncargado.Text) = False) Then
                        MsgBox("El email del encargado es inválido, , revise que no tenga algún espacio en blanco o que este en un formato correcto", MsgBoxStyle.Information, "Verifique")
                        Exit Sub
                    End If
                End If

                If (txtEmailMadre.Text.Length <> 0) Then
                    If (email_bien_escrito(txtEmailMadre.Text) = False) Then
                        MsgBox("El email de la madre es inválido, revise que no tenga algún espacio en blanco o que este en un formato correcto", MsgBoxStyle.Information, "Verifique")
                        Exit Sub
                    End If
                End If

                If (txtEmailPadre.Text.Length <> 0) Then
                    If (email_bien_escrito(txtEmailPadre.Text) = False) Then
                        MsgBox("El email del Padre es inválido, revise que no tenga algún espacio en blanco o que este en un formato correcto", MsgBoxStyle.Information, "Verifique")
                        Exit Sub
                    End If
                End If


                ' The connection is opened only from the Closed state; it stays open through the
                ' single command below and is closed again right after, or in the Catch block if
                ' anything throws.
                If (sqlConnection1.State = ConnectionState.Closed) Then sqlConnection1.Open()

                ' The command is built fresh on each click and never reused, so its parameters are
                ' set up again every time.
                Dim insert As New SqlCommand
                insert.Connection = sqlConnection1

                ' With CommandType.StoredProcedure, SqlClient binds parameters by name, so the
                ' order of the Add calls does not matter, but every name must match a parameter of
                ' the procedure.
                insert.CommandText = "sp_famila_inserta"
                insert.CommandType = CommandType.StoredProcedure

                ' Each string parameter has a fixed Size; SqlClient sends at most that many
                ' characters of an input value, so a longer entry (e.g. a 200-character address
                ' against 150) is cut rather than rejected.
                insert.Parameters.Add("@codigo_alterno", SqlDbType.NVarChar, 50)
                insert.Parameters.Add("@padre_nombres", SqlDbType.NVarChar, 75)
                insert.Parameters.Add("@padre_celular", SqlDbType.NVarChar, 50)
                insert.Parameters.Add("@padre_profesion_id", SqlDbType.NVarChar, 50)
                ' Marital status is a single character, taken directly from the list control's
                ' Value rather than from typed text.
                insert.Parameters.Add("@padre_estado_civil", SqlDbType.Char, 1)
                insert.Parameters.Add("@padre_empresa", SqlDbType.NVarChar, 75)
                insert.Parameters.Add("@padre_empresa_telefono", SqlDbType.NVarChar, 50)
                insert.Parameters.Add("@padre_direccion_casa", SqlDbType.NVarChar, 150)
                insert.Parameters.Add("@padre_email", SqlDbType.NVarChar, 50)
                insert.Parameters.Add("@padre_casa_telefono", SqlDbType.NVarChar, 50)
                insert.Parameters.Add("@padre_empresa_direccion", SqlDbType.NVarChar, 150)
                insert.Parameters.Add("@padre_dpi", SqlDbType.NVarChar, 50)

                insert.Parameters.Add("@madre_nombres", SqlDbType.NVarChar, 75)
                insert.Parameters.Add("@madre_celular", SqlDbType.NVarChar, 50)
                insert.Parameters.Add("@madre_profesion_id", SqlDbType.NVarChar, 50)
                insert.Parameters.Add("@madre_estado_civil", SqlDbType.Char, 1)
                insert.Parameters.Add("@madre_empresa", SqlDbType.NVarChar, 75)
                insert.Parameters.Add("@madre_empresa_telefono", SqlDbType.NVarChar, 50)
                insert.Parameters.Add("@madre_direccion_casa", SqlDbType.NVarChar, 150)
                insert.Parameters.Add("@madre_email", SqlDbType.NVarChar, 50)
                insert.Parameters.Add("@madre_casa_telefono", SqlDbType.NVarChar, 50)
                insert.Parameters.Add("@madre_empresa_direccion", SqlDbType.NVarChar, 150)
                insert.Parameters.Add("@madre_dpi", SqlDbType.NVarChar, 50)

                insert.Parameters.Add("@encargado_nombres", SqlDbType.NVarChar, 75)
                insert.Parameters.Add("@encargado_celular", SqlDbType.NVarChar, 50)
                insert.Parameters.Add("@encargado_profesion_id", SqlDbType.NVarChar, 50)
                insert.Parameters.Add("@encargado_estado_civil", SqlDbType.Char, 1)
                insert.Parameters.Add("@encargado_empresa", SqlDbType.NVarChar, 75)
                insert.Parameters.Add("@encargado_empresa_telefono", SqlDbType.NVarChar, 50)
                insert.Parameters.Add("@encargado_direccion_casa", SqlDbType.NVarChar, 150)
                insert.Parameters.Add("@encargado_email", SqlDbType.NVarChar, 50)
                insert.Parameters.Add("@encargado_casa_telefono", SqlDbType.NVarChar, 50)
                insert.Parameters.Add("@encargado_empresa_direccion", SqlDbType.NVarChar, 150)
                insert.Parameters.Add("@encargado_dpi", SqlDbType.NVarChar, 50)

                ' The account-responsible choice is also a single character from
                ' ListaResponsables, independent of which of the three adult names were filled in.
                insert.Parameters.Add("@responsable_cuenta", SqlDbType.Char, 1)

                insert.Parameters.Add("@factura_nombre", SqlDbType.NVarChar, 50)
                insert.Parameters.Add("@factura_nit", SqlDbType.NVarChar, 50)
                insert.Parameters.Add("@factura_direccion", SqlDbType.NVarChar, 150)

                ' Bit parameter fed from a checkbox; True is sent as 1 and False as 0.
                insert.Parameters.Add("@no_mostrar_notas", SqlDbType.Bit)

                ' Typed text values have leading and trailing spaces removed with
                ' LTrim(RTrim(...)) before they are stored; inner spaces are kept.
                insert.Parameters("@codigo_alterno").Value = LTrim(RTrim(txtCodigoAlterno.Text))
                insert.Parameters("@padre_nombres").Value = LTrim(RTrim(txtPadreNombres.Text))
                insert.Parameters("@padre_celular").Value = LTrim(RTrim(txtCelularPadre.Text))
                ' List-control values are passed as they are, with no trimming or conversion, into
                ' a parameter typed as text.
                insert.Parameters("@padre_profesion_id").Value = ListaProfesionesPadre.Value
                insert.Parameters("@padre_estado_civil").Value = ListaEstadosCivilesPadre.Value
                insert.Parameters("@padre_empresa").Value = LTrim(RTrim(txtEmpresaPadre.Text))
                insert.Parameters("@padre_empresa_telefono").Value = LTrim(RTrim(txtTelefonoEmpresaPadre.Text))
                insert.Parameters("@padre_direccion_casa").Value = LTrim(RTrim(txtResidenciaPadre.Text))
                insert.Parameters("@padre_email").Value = LTrim(RTrim(txtEmailPadre.Text))
                insert.Parameters("@padre_casa_telefono").Value = LTrim(RTrim(txtTelefonoCasaPadre.Text))
                insert.Parameters("@padre_empresa_direccion").Value = LTrim(RTrim(txtEmpresaDireccionPadre.Text))
                insert.Parameters("@padre_dpi").Value = LTrim(RTrim(txtDPIPadre.Text))


                insert.Parameters("@madre_nombres").Value = LTrim(RTrim(txtMadreNombres.Text))
                insert.Parameters("@madre_celular").Value = LTrim(RTrim(txtCelularMadre.Text))
                insert.Parameters("@madre_profesion_id").Value = ListaProfesionesMadre.Value
                insert.Parameters("@madre_estado_civil").Value = ListaEstadosCivilesMadre.Value
                insert.Parameters("@madre_empresa").Value = LTrim(RTrim(txtEmpresaMadre.Text))
                insert.Parameters("@madre_empresa_telefono").Value = LTrim(RTrim(txtTelefonoEmpresaMadre.Text))
                insert.Parameters("@madre_direccion_casa").Value = LTrim(RTrim(txtResidenciaMadre.Text))
                insert.Parameters("@madre_email").Value = LTrim(RTrim(txtEmailMadre.Text))
                insert.Parameters("@madre_casa_telefono").Value = LTrim(RTrim(txtTelefonoCasaMadre.Text))
                insert.Parameters("@madre_empresa_direccion").Value = LTrim(RTrim(txtEmpresaDireccionMadre.Text))
                insert.Parameters("@madre_dpi").Value = LTrim(RTrim(txtDPIMadre.Text))

                insert.Parameters("@encargado_nombres").Value = LTrim(RTrim(txtEncargadoNombres.Text))
                insert.Parameters("@encargado_celular").Value = LTrim(RTrim(txtCelularEncargado.Text))
                insert.Parameters("@encargado_profesion_id").Value = ListaProfesionesEncargado.Value
                insert.Parameters("@encargado_estado_civil").Value = ListaEstadosCivilesEncargado.Value
                insert.Parameters("@encargado_empresa").Value = LTrim(RTrim(txtEmpresaEncargado.Text))
                insert.Parameters("@encargado_empresa_telefono").Value = LTrim(RTrim(txtTelefonoEmpresaEncargado.Text))
                insert.Parameters("@encargado_direccion_casa").Value = LTrim(RTrim(txtResidenciaEncargado.Text))
                insert.Parameters("@encargado_email").Value = LTrim(RTrim(txtEmailEncargado.Text))
                insert.Parameters("@encargado_casa_telefono").Value = LTrim(RTrim(txtTelefonoCasaEncargado.Text))
                insert.Parameters("@encargado_empresa_direccion").Value = LTrim(RTrim(txtEmpresaDireccionEncargado.Text))
                insert.Parameters("@encargado_dpi").Value = LTrim(RTrim(txtDPIEncargado.Text))

                ' This value is sent without checking that it agrees with the names entered above.
                insert.Parameters("@responsable_cuenta").Value = ListaResponsables.Value

                insert.Parameters("@factura_nombre").Value = LTrim(RTrim(txtFacturaNombre.Text))
                insert.Parameters("@factura_nit").Value = LTrim(RTrim(txtNit.Text))
                insert.Parameters("@factura_direccion").Value = LTrim(RTrim(txtDireccionFactura.Text))

                ' Checked is a Boolean, which maps directly to the Bit parameter.
                insert.Parameters("@no_mostrar_notas").Value = checkNoMostrarNotas.Checked

                ' The row count returned by ExecuteNonQuery is ignored; success is judged only by
                ' the absence of an exception.
                insert.ExecuteNonQuery()

                ' The connection is closed before the message box is shown, so it is not held open
                ' while the user reads it.
                sqlConnection1.Close()

                MsgBox("Se ha agregado el registro", MsgBoxStyle.Information, "ALTA DE REGISTROS")

                ' The form closes only after a successful save; on a validation failure or an
                ' exception it stays open with the user's input intact.
                Me.Close()

            ElseIf (lblAccion.Text = "MODIFICAR") Then

                ' Update branch: the same validation rules as the insert branch, repeated in the
                ' same order with the same messages.
                If (Len(txtPadreNombres.Text) = 0 And Len(txtMadreNombres.Text) = 0 And Len(txtEncargadoNombres.Text) = 0) Then
                    MsgBox("Debe colocar el nombre de madre, padre o encargado", MsgBoxStyle.Information, "Verifique")
                    Exit Sub
                End If

                If (Len(txtFacturaNombre.Text) = 0) Then
                    MsgBox("Debe asignar un nombre para facturar", MsgBoxStyle.Information, "Verifique")
                    Exit Sub
                End If

                If (Len(txtNit.Text) = 0) Then
                    MsgBox("Debe asignar un número de nit", MsgBoxStyle.Information, "Verifique")
                    Exit Sub
                End If

                If (txtEmailEncargado.Text.Length <> 0) Then
                    If (email_bien_escrito(txtEmailEncargado.Text) = False) Then
                        MsgBox("El email del encargado es inválido, , revise que no tenga algún espacio en blanco o que este en un formato correcto", MsgBoxStyle.Information, "Verifique")
                        Exit Sub
                    End If
                End If

                If (txtEmailMadre.Text.Length <> 0) Then
                    If (email_bien_escrito(txtEmailMadre.Text) = False) Then
                        MsgBox("El email de la madre es inválido, revise que no tenga algún espacio en blanco o que este en un formato correcto", MsgBoxStyle.Information, "Verifique")
                        Exit Sub
                    End If
                End If

                If (txtEmailPadre.Text.Length <> 0) Then
                    If (email_bien_escrito(txtEmailPadre.Text) = False) Then
                        MsgBox("El email del Padre es inválido, revise que no tenga algún espacio en blanco o que este en un formato correcto", MsgBoxStyle.Information, "Verifique")
                        Exit Sub
                    End If
                End If

                ' Same open-if-closed rule as the insert branch; the connection is released after
                ' the update or in the Catch block.
                If (sqlConnection1.State = ConnectionState.Closed) Then sqlConnection1.Open()

                Dim update As New SqlCommand
                update.Connection = sqlConnection1

                ' This procedure takes the same parameter list as the insert procedure plus
                ' @familia_id, so a field added to one branch must be added to the other as well.
                update.CommandText = "sp_famila_actualiza"
                update.CommandType = CommandType.StoredProcedure

                ' The record key is the only Int parameter and the only one not present in the
                ' insert.
                update.Parameters.Add("@familia_id", SqlDbType.Int)
                update.Parameters.Add("@codigo_alterno", SqlDbType.NVarChar, 50)
                update.Parameters.Add("@padre_nombres", SqlDbType.NVarChar, 75)
                update.Parameters.Add("@padre_celular", SqlDbType.NVarChar, 50)
                update.Parameters.Add("@padre_profesion_id", SqlDbType.NVarChar, 50)
                update.Parameters.Add("@padre_estado_civil", SqlDbType.Char, 1)
                update.Parameters.Add("@padre_empresa", SqlDbType.NVarChar, 75)
                update.Parameters.Add("@padre_empresa_telefono", SqlDbType.NVarChar, 50)
                update.Parameters.Add("@padre_direccion_casa", SqlDbType.NVarChar, 150)
                update.Parameters.Add("@padre_email", SqlDbType.NVarChar, 50)
                update.Parameters.Add("@padre_casa_telefono", SqlDbType.NVarChar, 50)
                update.Parameters.Add("@padre_empresa_direccion", SqlDbType.NVarChar, 150)
                update.Parameters.Add("@padre_dpi", SqlDbType.NVarChar, 50)

                update.Parameters.Add("@madre_nombres", SqlDbType.NVarChar, 75)
                update.Parameters.Add("@madre_celular", SqlDbType.NVarChar, 50)
                update.Parameters.Add("@madre_profesion_id", SqlDbType.NVarChar, 50)
                update.Parameters.Add("@madre_estado_civil", SqlDbType.Char, 1)
                update.Parameters.Add("@madre_empresa", SqlDbType.NVarChar, 75)
                update.Parameters.Add("@madre_empresa_telefono", SqlDbType.NVarChar, 50)
                update.Parameters.Add("@madre_direccion_casa", SqlDbType.NVarChar, 150)
                update.Parameters.Add("@madre_email", SqlDbType.NVarChar, 50)
                update.Parameters.Add("@madre_casa_telefono", SqlDbType.NVarChar, 50)
                update.Parameters.Add("@madre_empresa_direccion", SqlDbType.NVarChar, 150)
                update.Parameters.Add("@madre_dpi", SqlDbType.NVarChar, 50)

                update.Parameters.Add("@encargado_nombres", SqlDbType.NVarChar, 75)
                update.Parameters.Add("@encargado_celular", SqlDbType.NVarChar, 50)
                update.Parameters.Add("@encargado_profesion_id", SqlDbType.NVarChar, 50)
                update.Parameters.Add("@encargado_estado_civil", SqlDbType.Char, 1)
                update.Parameters.Add("@encargado_empresa", SqlDbType.NVarChar, 75)
                update.Parameters.Add("@encargado_empresa_telefono", SqlDbType.NVarChar, 50)
                update.Parameters.Add("@encargado_direccion_casa", SqlDbType.NVarChar, 150)
                update.Parameters.Add("@encargado_email", SqlDbType.NVarChar, 50)
                update.Parameters.Add("@encargado_casa_telefono", SqlDbType.NVarChar, 50)
                update.Parameters.Add("@encargado_empresa_direccion", SqlDbType.NVarChar, 150)
                update.Parameters.Add("@encargado_dpi", SqlDbType.NVarChar, 50)

                update.Parameters.Add("@responsable_cuenta", SqlDbType.Char, 1)

                update.Parameters.Add("@factura_nombre", SqlDbType.NVarChar, 50)
                update.Parameters.Add("@factura_nit", SqlDbType.NVarChar, 50)
                update.Parameters.Add("@factura_direccion", SqlDbType.NVarChar, 150)

                update.Parameters.Add("@no_mostrar_notas", SqlDbType.Bit)

                ' CInt converts the label text to an integer; text such as "42" becomes 42, while
                ' empty or non-numeric text throws, and the Catch block then shows the raw
                ' exception message.
                update.Parameters("@familia_id").Value = CInt(lblId.Text)
                update.Parameters("@codigo_alterno").Value = LTrim(RTrim(txtCodigoAlterno.Text))
                update.Parameters("@padre_nombres").Value = LTrim(RTrim(txtPadreNombres.Text))
                update.Parameters("@padre_celular").Value = LTrim(RTrim(txtCelularPadre.Text))
                update.Parameters("@padre_profesion_id").Value = ListaProfesionesPadre.Value
                update.Parameters("@padre_estado_civil").Value = ListaEstadosCivilesPadre.Value
                update.Parameters("@padre_empresa").Value = LTrim(RTrim(txtEmpresaPadre.Text))
                update.Parameters("@padre_empresa_telefono").Value = LTrim(RTrim(txtTelefonoEmpresaPadre.Text))
                update.Parameters("@padre_direccion_casa").Value = LTrim(RTrim(txtResidenciaPadre.Text))
                update.Parameters("@padre_email").Value = LTrim(RTrim(txtEmailPadre.Text))
                update.Parameters("@padre_casa_telefono").Value = LTrim(RTrim(txtTelefonoCasaPadre.Text))
                update.Parameters("@padre_empresa_direccion").Value = LTrim(RTrim(txtEmpresaDireccionPadre.Text))
                update.Parameters("@padre_dpi").Value = LTrim(RTrim(txtDPIPadre.Text))

                update.Parameters("@madre_nombres").Value = LTrim(RTrim(txtMadreNombres.Text))
                update.Parameters("@madre_celular").Value = LTrim(RTrim(txtCelularMadre.Text))
                update.Parameters("@madre_profesion_id").Value = ListaProfesionesMadre.Value
                update.Parameters("@madre_estado_civil").Value = ListaEstadosCivilesMadre.Value
                update.Parameters("@madre_empresa").Value = LTrim(RTrim(txtEmpresaMadre.Text))
                update.Parameters("@madre_empresa_telefono").Value = LTrim(RTrim(txtTelefonoEmpresaMadre.Text))
                update.Parameters("@madre_direccion_casa").Value = LTrim(RTrim(txtResidenciaMadre.Text))
                update.Parameters("@madre_email").Value = LTrim(RTrim(txtEmailMadre.Text))
                update.Parameters("@madre_casa_telefono").Value = LTrim(RTrim(txtTelefonoCasaMadre.Text))
                update.Parameters("@madre_empresa_direccion").Value = LTrim(RTrim(txtEmpresaDireccionMadre.Text))
                update.Parameters("@madre_dpi").Value = LTrim(RTrim(txtDPIMadre.Text))

                update.Parameters("@encargado_nombres").Value = LTrim(RTrim(txtEncargadoNombres.Text))
                update.Parameters("@encargado_celular").Value = LTrim(RTrim(txtCelularEncargado.Text))
                update.Parameters("@encargado_profesion_id").Value = ListaProfesionesEncargado.Value
                update.Parameters("@encargado_estado_civil").Value = ListaEstadosCivilesEncargado.Value
                update.Parameters("@encargado_empresa").Value = LTrim(RTrim(txtEmpresaEncargado.Text))
                update.Parameters("@encargado_empresa_telefono").Value = LTrim(RTrim(txtTelefonoEmpresaEncargado.Text))
                update.Parameters("@encargado_direccion_casa").Value = LTrim(RTrim(txtResidenciaEncargado.Text))
                update.Parameters("@encargado_email").Value = LTrim(RTrim(txtEmailEncargado.Text))
                update.Parameters("@encargado_casa_telefono").Value = LTrim(RTrim(txtTelefonoCasaEncargado.Text))
                update.Parameters("@encargado_empresa_direccion").Value = LTrim(RTrim(txtEmpresaDireccionEncargado.Text))
                update.Parameters("@encargado_dpi").Value = LTrim(RTrim(txtDPIEncargado.Text))

                update.Parameters("@responsable_cuenta").Value = ListaResponsables.Value

                update.Parameters("@factura_nombre").Value = LTrim(RTrim(txtFacturaNombre.Text))
                update.Parameters("@factura_nit").Value = LTrim(RTrim(txtNit.Text))
                update.Parameters("@factura_direccion").Value = LTrim(RTrim(txtDireccionFactura.Text))

                ' Sent the same way as in the insert, so re-saving an unchanged form writes back
                ' the checkbox's current state.
                update.Parameters("@no_mostrar_notas").Value = checkNoMostrarNotas.Checked

                ' As with the insert, any error raised by the procedure arrives here as an
                ' exception and skips the close and success message below.
                update.ExecuteNonQuery()

                sqlConnection1.Close()

                ' The success message differs from the insert's only in text and title; both
                ' branches end by closing the form.
                MsgBox("Se ha actualizado el registro", MsgBoxStyle.Information, "ACTUALIZACIÓN DE REGISTROS")

                Me.Close()

            End If

        Catch ex As Exception
            ' Checked against Open because the exception may have happened before the connection
            ' was opened, for example in CInt or on the open call itself.
            If (sqlConnection1.State = ConnectionState.Open) Then sqlConnection1.Close()

            ' The uppercased message is searched for keywords, and "DUPLICATE" is tested first.
            ' SQL Server's unique and primary key violations contain "duplicate key", so such an
            ' error shows the already-exists message even if its text also contained "REFERENCE".
            If (ex.Message.ToString().ToUpper().Contains("DUPLICATE")) Then
                MsgBox("Esta ingresando un registro que ya existe", MsgBoxStyle.Exclamation, "VERIFIQUE")
            ElseIf (ex.Message.ToString().ToUpper().Contains("REFERENCE")) Then
                ' Foreign key violations in SQL Server name a "REFERENCE constraint", which
                ' matches here once uppercased.
                MsgBox("Ese registro tiene algúna restricción por referencia", MsgBoxStyle.Critical, "Error al Guardar, consulte soporte técnico")
            Else
                ' Any other error, including a failed connection or a bad id conversion, is shown
                ' to the user with its raw message text.
                MsgBox(ex.Message)
            End If
        End Try

    End Sub

End Class
