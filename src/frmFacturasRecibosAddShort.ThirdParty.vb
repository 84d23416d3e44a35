' Ties editing of the NIT, account holder, address, amount, concepts list and email fields to the
' checkCobrarTercero check box.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors

Partial Public Class frmFacturasRecibosAddShort
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change of Checked, including changes made from code.
    ''' </summary>
    Private Sub checkCobrarTercero_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles checkCobrarTercero.CheckedChanged

        Try

            If checkCobrarTercero.Checked = True Then

                txtNit.ReadOnly = False

                txtEncargadoCuenta.ReadOnly = False

                txtDireccion.ReadOnly = False

                txtMonto.ReadOnly = False

                ListaConceptos.ReadOnly = False

                txtEmail.ReadOnly = False

            Else

                ' This branch must lock the same six controls the checked branch unlocks, or one
                ' would stay editable.
                txtNit.ReadOnly = True

                txtEncargadoCuenta.ReadOnly = True

                txtDireccion.ReadOnly = True

                txtMonto.ReadOnly = True

                ListaConceptos.ReadOnly = True

                txtEmail.ReadOnly = True

            End If

        Catch ex As Exception

            ' The error is only shown, not rethrown, so any controls already switched keep their
            ' new state.
            MsgBox(ex.Message)

        End Try

    End Sub

End Class
