' Lookup dialog that loads the cycles table into a grid and hands the chosen row's ciclo_id back
' through the form's Tag when it closes. Tag is Nothing when the user leaves without choosing.
' Double-click and Enter set Tag and the tSeleccionoAlgo flag. Deactivate, Leave and Escape clear
' Tag only while that flag is still False, so a choice made earlier survives the events raised as
' the form closes.
Imports Infragistics.Win.UltraWinGrid

Public Class frmConsultaCiclos

    ''' <summary>
    ''' Once True, the handlers that reset Tag leave it alone.
    ''' </summary>
    Private tSeleccionoAlgo As Boolean = False

    Private Sub frmConsultaCiclos_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        Try
            If tSeleccionoAlgo = False Then
                Me.Tag = Nothing
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmConsultaCiclos_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyValue

            ' F1
            Case 112

            ' F2
            Case 113

            ' F3
            Case 114

            ' F4
            Case 115

            ' F5
            Case 116

            ' F6
            Case 117

            ' F7
            Case 118

            ' F8
            Case 119

            ' Arriba
            Case Keys.Up

                ' Leaving edit mode first lets the arrow move between cells instead of moving the
                ' caret inside the cell editor.
                CiclosUltraGrid.PerformAction(UltraGridAction.ExitEditMode)
                CiclosUltraGrid.PerformAction(UltraGridAction.AboveCell)
                e.Handled = True

            ' Derecha
            Case Keys.Right

                CiclosUltraGrid.PerformAction(UltraGridAction.ExitEditMode)
                CiclosUltraGrid.PerformAction(UltraGridAction.NextCellByTab)
                e.Handled = True

            ' Abajo
            Case Keys.Down

                CiclosUltraGrid.PerformAction(UltraGridAction.ExitEditMode)
                CiclosUltraGrid.PerformAction(UltraGridAction.BelowCell)
                e.Handled = True

            ' Izquierda
            Case Keys.Left

                CiclosUltraGrid.PerformAction(UltraGridAction.ExitEditMode)
                CiclosUltraGrid.PerformAction(UltraGridAction.PrevCellByTab)
                e.Handled = True

            ' Enter
            Case Keys.Enter

                ' IsDataRow excludes the filter row, so Enter while typing a filter chooses
                ' nothing.
                If CiclosUltraGrid.ActiveRow IsNot Nothing AndAlso CiclosUltraGrid.ActiveRow.IsDataRow Then
                    Me.Tag = CiclosUltraGrid.ActiveRow.Cells("ciclo_id").Value
                    ' The flag is set before Close because closing can raise Deactivate, which
                    ' would otherwise clear Tag.
                    tSeleccionoAlgo = True
                    Me.Close()
                    e.Handled = True
                End If

            ' Esc
            Case Keys.Escape

                ' Escape after an earlier choice keeps that Tag value.
                If tSeleccionoAlgo = False Then
                    Me.Tag = Nothing
                End If

                Me.Close()

        End Select

    End Sub

    Private Sub frmConsultaCiclos_Leave(sender As Object, e As EventArgs) Handles Me.Leave

        Try
            If tSeleccionoAlgo = False Then
                Me.Tag = Nothing
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub frmConsultaCiclos_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' If loading fails, the message is shown and the grid opens empty.
            Me.CiclosTableAdapter.Fill(Me.ConfiguracionGeneralDS.Ciclos)

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub frmConsultaCiclos_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        Dim tColumna As UltraGridColumn

        tColumna = Me.CiclosUltraGrid.DisplayLayout.Bands(0).Columns("Ciclo_Dsc")
        ' Putting focus on the Ciclo_Dsc filter cell lets the user type a filter as soon as the
        ' form appears.
        Me.CiclosUltraGrid.ActiveCell = Me.CiclosUltraGrid.Rows.FilterRow.Cells(tColumna)
        Me.CiclosUltraGrid.PerformAction(UltraGridAction.EnterEditMode)
        Me.CiclosUltraGrid.PerformAction(CType(24, UltraGridAction))


    End Sub

    Private Sub CiclosUltraGrid_DoubleClickRow(sender As Object, e As DoubleClickRowEventArgs) Handles CiclosUltraGrid.DoubleClickRow

        Try
            ' The flag is set before Close so the Deactivate and Leave handlers keep the Tag
            ' value.
            tSeleccionoAlgo = True
            Me.Tag = e.Row.Cells("ciclo_id").Value
            Me.Close()
        Catch ex As Exception

        End Try


    End Sub

    Private Sub CiclosUltraGrid_InitializeLayout(sender As Object, e As InitializeLayoutEventArgs) Handles CiclosUltraGrid.InitializeLayout
        ' The last column stretches to fill the remaining grid width.
        Me.CiclosUltraGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
    End Sub


End Class
