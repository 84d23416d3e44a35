Namespace controlAcademicoDSTableAdapters
    
    Partial Public Class Alumnos_NotasTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal aspecto_mat_id As Global.System.Nullable(Of Decimal),  _
                    ByVal inscripcion_id As Global.System.Nullable(Of Decimal),  _
                    ByVal P1_N1 As Global.System.Nullable(Of Decimal),  _
                    ByVal P1_N2 As Global.System.Nullable(Of Decimal),  _
                    ByVal P1_N3 As Global.System.Nullable(Of Decimal),  _
                    ByVal P1_N4 As Global.System.Nullable(Of Decimal),  _
                    ByVal P1_N5 As Global.System.Nullable(Of Decimal),  _
                    ByVal P1_N6 As Global.System.Nullable(Of Decimal),  _
                    ByVal P1_N7 As Global.System.Nullable(Of Decimal),  _
                    ByVal P1_N8 As Global.System.Nullable(Of Decimal),  _
                    ByVal P1_N9 As Global.System.Nullable(Of Decimal),  _
                    ByVal P1_N10 As Global.System.Nullable(Of Decimal),  _
                    ByVal P1_Observaciones As String,  _
                    ByVal P2_N1 As Global.System.Nullable(Of Decimal),  _
                    ByVal P2_N2 As Global.System.Nullable(Of Decimal),  _
                    ByVal P2_N3 As Global.System.Nullable(Of Decimal),  _
                    ByVal P2_N4 As Global.System.Nullable(Of Decimal),  _
                    ByVal P2_N5 As Global.System.Nullable(Of Decimal),  _
                    ByVal P2_N6 As Global.System.Nullable(Of Decimal),  _
                    ByVal P2_N7 As Global.System.Nullable(Of Decimal),  _
                    ByVal P2_N8 As Global.System.Nullable(Of Decimal),  _
                    ByVal P2_N9 As Global.System.Nullable(Of Decimal),  _
                    ByVal P2_N10 As Global.System.Nullable(Of Decimal),  _
                    ByVal P2_Observaciones As String,  _
                    ByVal P3_N1 As Global.System.Nullable(Of Decimal),  _
                    ByVal P3_N2 As Global.System.Nullable(Of Decimal),  _
                    ByVal P3_N3 As Global.System.Nullable(Of Decimal),  _
                    ByVal P3_N4 As Global.System.Nullable(Of Decimal),  _
                    ByVal P3_N5 As Global.System.Nullable(Of Decimal),  _
                    ByVal P3_N6 As Global.System.Nullable(Of Decimal),  _
                    ByVal P3_N7 As Global.System.Nullable(Of Decimal),  _
                    ByVal P3_N8 As Global.System.Nullable(Of Decimal),  _
                    ByVal P3_N9 As Global.System.Nullable(Of Decimal),  _
                    ByVal P3_N10 As Global.System.Nullable(Of Decimal),  _
                    ByVal P3_Observaciones As String,  _
                    ByVal P4_N1 As Global.System.Nullable(Of Decimal),  _
                    ByVal P4_N2 As Global.System.Nullable(Of Decimal),  _
                    ByVal P4_N3 As Global.System.Nullable(Of Decimal),  _
                    ByVal P4_N4 As Global.System.Nullable(Of Decimal),  _
                    ByVal P4_N5 As Global.System.Nullable(Of Decimal),  _
                    ByVal P4_N6 As Global.System.Nullable(Of Decimal),  _
                    ByVal P4_N7 As Global.System.Nullable(Of Decimal),  _
                    ByVal P4_N8 As Global.System.Nullable(Of Decimal),  _
                    ByVal P4_N9 As Global.System.Nullable(Of Decimal),  _
                    ByVal P4_N10 As Global.System.Nullable(Of Decimal),  _
                    ByVal P4_Observaciones As String,  _
                    ByVal Original_evaluacion_id As Decimal,  _
                    ByVal Original_aspecto_mat_id As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_inscripcion_id As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P1_N1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P1_N2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P1_N3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P1_N4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P1_N5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P1_N6 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P1_N7 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P1_N8 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P1_N9 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P1_N10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P1_Observaciones As String,  _
                    ByVal Original_P2_N1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P2_N2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P2_N3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P2_N4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P2_N5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P2_N6 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P2_N7 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P2_N8 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P2_N9 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P2_N10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P2_Observaciones As String,  _
                    ByVal Original_P3_N1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P3_N2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P3_N3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P3_N4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P3_N5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P3_N6 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P3_N7 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P3_N8 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P3_N9 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P3_N10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P3_Observaciones As String,  _
                    ByVal Original_P4_N1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P4_N2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P4_N3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P4_N4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P4_N5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P4_N6 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P4_N7 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P4_N8 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P4_N9 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P4_N10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P4_Observaciones As String,  _
                    ByVal evaluacion_id As Decimal) As Integer
            If (aspecto_mat_id.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(aspecto_mat_id.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (inscripcion_id.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(inscripcion_id.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (P1_N1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(P1_N1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (P1_N2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(P1_N2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (P1_N3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(P1_N3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (P1_N4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(P1_N4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (P1_N5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(P1_N5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (P1_N6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(P1_N6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (P1_N7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(P1_N7.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (P1_N8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(P1_N8.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (P1_N9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(P1_N9.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (P1_N10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(P1_N10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (P1_Observaciones Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(P1_Observaciones,String)
            End If
            If (P2_N1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(P2_N1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (P2_N2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(P2_N2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (P2_N3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(P2_N3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (P2_N4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(P2_N4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (P2_N5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(P2_N5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (P2_N6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(P2_N6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (P2_N7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(P2_N7.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (P2_N8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(P2_N8.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (P2_N9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(P2_N9.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (P2_N10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(P2_N10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (P2_Observaciones Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(P2_Observaciones,String)
            End If
            If (P3_N1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(P3_N1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (P3_N2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(P3_N2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (P3_N3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(P3_N3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (P3_N4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(P3_N4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (P3_N5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(P3_N5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (P3_N6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(P3_N6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (P3_N7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(P3_N7.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (P3_N8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(P3_N8.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (P3_N9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(P3_N9.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (P3_N10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(P3_N10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (P3_Observaciones Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(P3_Observaciones,String)
            End If
            If (P4_N1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(P4_N1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (P4_N2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(P4_N2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (P4_N3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(P4_N3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (P4_N4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(P4_N4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (P4_N5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(P4_N5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (P4_N6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(P4_N6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (P4_N7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(P4_N7.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (P4_N8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(P4_N8.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (P4_N9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(P4_N9.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (P4_N10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(P4_N10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (P4_Observaciones Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(P4_Observaciones,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_evaluacion_id,Decimal)
            If (Original_aspecto_mat_id.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_aspecto_mat_id.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Original_inscripcion_id.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_inscripcion_id.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Original_P1_N1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_P1_N1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Original_P1_N2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_P1_N2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Original_P1_N3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_P1_N3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Original_P1_N4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_P1_N4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Original_P1_N5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_P1_N5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Original_P1_N6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_P1_N6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Original_P1_N7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_P1_N7.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Original_P1_N8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_P1_N8.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_P1_N9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_P1_N9.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Original_P1_N10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_P1_N10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_P1_Observaciones Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_P1_Observaciones,String)
            End If
            If (Original_P2_N1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_P2_N1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Original_P2_N2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_P2_N2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Original_P2_N3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_P2_N3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Original_P2_N4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_P2_N4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_P2_N5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_P2_N5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Original_P2_N6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_P2_N6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_P2_N7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_P2_N7.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Original_P2_N8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_P2_N8.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_P2_N9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_P2_N9.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_P2_N10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_P2_N10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Original_P2_Observaciones Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_P2_Observaciones,String)
            End If
            If (Original_P3_N1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_P3_N1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_P3_N2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_P3_N2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_P3_N3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_P3_N3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (Original_P3_N4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_P3_N4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (Original_P3_N5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_P3_N5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_P3_N6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_P3_N6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Original_P3_N7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_P3_N7.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Original_P3_N8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_P3_N8.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_P3_N9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_P3_N9.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Original_P3_N10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_P3_N10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_P3_Observaciones Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_P3_Observaciones,String)
            End If
            If (Original_P4_N1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_P4_N1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Original_P4_N2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_P4_N2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Original_P4_N3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_P4_N3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_P4_N4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_P4_N4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_P4_N5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_P4_N5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_P4_N6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_P4_N6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (Original_P4_N7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_P4_N7.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_P4_N8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_P4_N8.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (Original_P4_N9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_P4_N9.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_P4_N10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_P4_N10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (Original_P4_Observaciones Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_P4_Observaciones,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(evaluacion_id,Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
End Namespace
