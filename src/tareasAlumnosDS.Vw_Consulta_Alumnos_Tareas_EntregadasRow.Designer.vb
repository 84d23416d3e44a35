Option Strict Off
Option Explicit On

Partial Public Class tareasAlumnosDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Vw_Consulta_Alumnos_Tareas_EntregadasRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P1_N1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P1_N1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_N1' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P1_N1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P1_N2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P1_N2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_N2' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P1_N2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P1_N3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P1_N3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_N3' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P1_N3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P1_N4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P1_N4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_N4' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P1_N4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P1_N5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P1_N5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_N5' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P1_N5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P1_N6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P1_N6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_N6' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P1_N6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P1_N7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P1_N7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_N7' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P1_N7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P1_N8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P1_N8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_N8' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P1_N8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P1_N9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P1_N9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_N9' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P1_N9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P1_N10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P1_N10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_N10' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P1_N10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P2_N1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P2_N1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2_N1' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P2_N1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P2_N2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P2_N2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2_N2' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P2_N2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P2_N3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P2_N3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2_N3' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P2_N3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P2_N4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P2_N4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2_N4' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P2_N4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P2_N5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P2_N5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2_N5' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P2_N5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P2_N6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P2_N6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2_N6' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P2_N6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P2_N7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P2_N7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2_N7' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P2_N7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P2_N8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P2_N8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2_N8' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P2_N8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P2_N9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P2_N9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2_N9' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P2_N9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P2_N10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P2_N10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2_N10' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P2_N10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P3_N1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P3_N1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3_N1' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P3_N1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P3_N2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P3_N2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3_N2' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P3_N2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P3_N3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P3_N3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3_N3' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P3_N3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P3_N4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P3_N4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3_N4' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P3_N4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P3_N5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P3_N5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3_N5' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P3_N5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P3_N6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P3_N6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3_N6' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P3_N6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P3_N7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P3_N7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3_N7' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P3_N7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P3_N8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P3_N8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3_N8' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P3_N8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P3_N9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P3_N9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3_N9' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P3_N9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P3_N10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P3_N10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3_N10' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P3_N10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P4_N1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P4_N1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P4_N1' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P4_N1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P4_N2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P4_N2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P4_N2' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P4_N2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P4_N3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P4_N3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P4_N3' in table 'Vw_Consulta_Alumnos_Tareas_Entregadas' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Tareas_Entregadas.P4_N3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
