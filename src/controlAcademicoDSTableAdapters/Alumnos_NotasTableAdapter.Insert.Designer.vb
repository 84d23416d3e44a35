Option Strict Off
Option Explicit On

Namespace controlAcademicoDSTableAdapters
    
    Partial Public Class Alumnos_NotasTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overridable Overloads Function Insert(ByVal aspecto_mat_id As Global.System.Nullable(Of Decimal), ByVal inscripcion_id As Global.System.Nullable(Of Decimal), ByVal P1_N1 As Global.System.Nullable(Of Decimal), ByVal P1_N2 As Global.System.Nullable(Of Decimal), ByVal P1_N3 As Global.System.Nullable(Of Decimal), ByVal P1_N4 As Global.System.Nullable(Of Decimal), ByVal P1_N5 As Global.System.Nullable(Of Decimal), ByVal P1_N6 As Global.System.Nullable(Of Decimal), ByVal P1_N7 As Global.System.Nullable(Of Decimal), ByVal P1_N8 As Global.System.Nullable(Of Decimal), ByVal P1_N9 As Global.System.Nullable(Of Decimal), ByVal P1_N10 As Global.System.Nullable(Of Decimal), ByVal P1_Observaciones As String, ByVal P2_N1 As Global.System.Nullable(Of Decimal), ByVal P2_N2 As Global.System.Nullable(Of Decimal), ByVal P2_N3 As Global.System.Nullable(Of Decimal), ByVal P2_N4 As Global.System.Nullable(Of Decimal), ByVal P2_N5 As Global.System.Nullable(Of Decimal), ByVal P2_N6 As Global.System.Nullable(Of Decimal), ByVal P2_N7 As Global.System.Nullable(Of Decimal), ByVal P2_N8 As Global.System.Nullable(Of Decimal), ByVal P2_N9 As Global.System.Nullable(Of Decimal), ByVal P2_N10 As Global.System.Nullable(Of Decimal), ByVal P2_Observaciones As String, ByVal P3_N1 As Global.System.Nullable(Of Decimal), ByVal P3_N2 As Global.System.Nullable(Of Decimal), ByVal P3_N3 As Global.System.Nullable(Of Decimal), ByVal P3_N4 As Global.System.Nullable(Of Decimal), ByVal P3_N5 As Global.System.Nullable(Of Decimal), ByVal P3_N6 As Global.System.Nullable(Of Decimal), ByVal P3_N7 As Global.System.Nullable(Of Decimal), ByVal P3_N8 As Global.System.Nullable(Of Decimal), ByVal P3_N9 As Global.System.Nullable(Of Decimal), ByVal P3_N10 As Global.System.Nullable(Of Decimal), ByVal P3_Observaciones As String, ByVal P4_N1 As Global.System.Nullable(Of Decimal), ByVal P4_N2 As Global.System.Nullable(Of Decimal), ByVal P4_N3 As Global.System.Nullable(Of Decimal), ByVal P4_N4 As Global.System.Nullable(Of Decimal), ByVal P4_N5 As Global.System.Nullable(Of Decimal), ByVal P4_N6 As Global.System.Nullable(Of Decimal), ByVal P4_N7 As Global.System.Nullable(Of Decimal), ByVal P4_N8 As Global.System.Nullable(Of Decimal), ByVal P4_N9 As Global.System.Nullable(Of Decimal), ByVal P4_N10 As Global.System.Nullable(Of Decimal), ByVal P4_Observaciones As String) As Integer
            If (aspecto_mat_id.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(aspecto_mat_id.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (inscripcion_id.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(inscripcion_id.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (P1_N1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(P1_N1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (P1_N2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(P1_N2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (P1_N3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(P1_N3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (P1_N4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(P1_N4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (P1_N5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(P1_N5.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (P1_N6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(P1_N6.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (P1_N7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(P1_N7.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (P1_N8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(P1_N8.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (P1_N9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(P1_N9.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (P1_N10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(P1_N10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (P1_Observaciones Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(P1_Observaciones,String)
            End If
            If (P2_N1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(P2_N1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (P2_N2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(P2_N2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (P2_N3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(P2_N3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (P2_N4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(P2_N4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (P2_N5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(P2_N5.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (P2_N6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(P2_N6.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (P2_N7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(P2_N7.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (P2_N8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(P2_N8.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (P2_N9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(P2_N9.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (P2_N10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(P2_N10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (P2_Observaciones Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(P2_Observaciones,String)
            End If
            If (P3_N1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(P3_N1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (P3_N2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(P3_N2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (P3_N3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(P3_N3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (P3_N4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(P3_N4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (P3_N5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(P3_N5.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (P3_N6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(P3_N6.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (P3_N7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(P3_N7.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (P3_N8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(P3_N8.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (P3_N9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(P3_N9.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (P3_N10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(P3_N10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (P3_Observaciones Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(P3_Observaciones,String)
            End If
            If (P4_N1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(P4_N1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (P4_N2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(P4_N2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (P4_N3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(P4_N3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (P4_N4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(P4_N4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (P4_N5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(P4_N5.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (P4_N6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(P4_N6.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (P4_N7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(P4_N7.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (P4_N8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(P4_N8.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (P4_N9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(P4_N9.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (P4_N10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(P4_N10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (P4_Observaciones Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(P4_Observaciones,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
