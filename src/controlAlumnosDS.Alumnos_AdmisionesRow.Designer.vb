Option Strict Off
Option Explicit On

Partial Public Class controlAlumnosDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Alumnos_AdmisionesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_1_madre_telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_1_madre_telefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_1_madre_telefono' in table 'Alumnos_Admisiones' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_1_madre_telefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_1_encargado_nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_1_encargado_nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_1_encargado_nombre' in table 'Alumnos_Admisiones' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_1_encargado_nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_1_encargado_dpi() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_1_encargado_dpiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_1_encargado_dpi' in table 'Alumnos_Admisiones' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_1_encargado_dpiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property paso_1_encargado_email() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_1_encargado_emailColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_1_encargado_email' in table 'Alumnos_Admisiones' is DBN"& _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAlumnos_Admisiones.paso_1_encargado_emailColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_1_encargado_telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_1_encargado_telefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_1_encargado_telefono' in table 'Alumnos_Admisiones' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_1_encargado_telefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_1_alumno_nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_1_alumno_nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_1_alumno_nombre' in table 'Alumnos_Admisiones' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_1_alumno_nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_1_alumno_fecha_nac() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_1_alumno_fecha_nacColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_1_alumno_fecha_nac' in table 'Alumnos_Admisiones' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_1_alumno_fecha_nacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_1_alumno_grado() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_1_alumno_gradoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_1_alumno_grado' in table 'Alumnos_Admisiones' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_1_alumno_gradoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_1_alumno_colegio() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_1_alumno_colegioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_1_alumno_colegio' in table 'Alumnos_Admisiones' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_1_alumno_colegioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_1_como_se_entero() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_1_como_se_enteroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_1_como_se_entero' in table 'Alumnos_Admisiones' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_1_como_se_enteroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_1_otros_comentarios() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_1_otros_comentariosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_1_otros_comentarios' in table 'Alumnos_Admisiones' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_1_otros_comentariosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_1_fecha_asignada_reunion() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_1_fecha_asignada_reunionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_1_fecha_asignada_reunion' in table 'Alumnos_Admisiones' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_1_fecha_asignada_reunionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_1_forma_reunion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_1_forma_reunionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_1_forma_reunion' in table 'Alumnos_Admisiones' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_1_forma_reunionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_2_observaciones_reunion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_2_observaciones_reunionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_2_observaciones_reunion' in table 'Alumnos_Admisiones' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_2_observaciones_reunionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_2_entrega_info_fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_2_entrega_info_fechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_2_entrega_info_fecha' in table 'Alumnos_Admisiones' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_2_entrega_info_fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_2_cuotas() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_2_cuotasColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_2_cuotas' in table 'Alumnos_Admisiones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_2_cuotasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_2_hoja_solicitud() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_2_hoja_solicitudColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_2_hoja_solicitud' in table 'Alumnos_Admisiones' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_2_hoja_solicitudColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_2_formulario_desarrollo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_2_formulario_desarrolloColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_2_formulario_desarrollo' in table 'Alumnos_Admisiones' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_2_formulario_desarrolloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_2_formulario_referencias() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_2_formulario_referenciasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_2_formulario_referencias' in table 'Alumnos_Admisiones' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_2_formulario_referenciasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_2_entrega_requisitos_fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_2_entrega_requisitos_fechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_2_entrega_requisitos_fecha' in table 'Alumnos_Admisiones' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_2_entrega_requisitos_fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_2_formulario_desarrollo_2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_2_formulario_desarrollo_2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_2_formulario_desarrollo_2' in table 'Alumnos_Admisiones' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_2_formulario_desarrollo_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_2_formulario_referencias_2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_2_formulario_referencias_2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_2_formulario_referencias_2' in table 'Alumnos_Admisiones' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_2_formulario_referencias_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_2_hoja_solicitud_llena() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_2_hoja_solicitud_llenaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_2_hoja_solicitud_llena' in table 'Alumnos_Admisiones' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_2_hoja_solicitud_llenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_2_certificado_nac() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_2_certificado_nacColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_2_certificado_nac' in table 'Alumnos_Admisiones' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_2_certificado_nacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_2_numero_recibo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_2_numero_reciboColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_2_numero_recibo' in table 'Alumnos_Admisiones' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_2_numero_reciboColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_2_monto_recibo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_2_monto_reciboColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_2_monto_recibo' in table 'Alumnos_Admisiones' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_2_monto_reciboColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property paso_2_fecha_recibo() As Date
            Get
                Try
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_2_fecha_reciboColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_2_fecha_recibo' in table 'Alumnos_Admisiones' is DBNull." & _
                            "", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAlumnos_Admisiones.paso_2_fecha_reciboColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_2_fecha_examen() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_2_fecha_examenColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_2_fecha_examen' in table 'Alumnos_Admisiones' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_2_fecha_examenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property paso_2_notas() As String
            Get
                Try
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_2_notasColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_2_notas' in table 'Alumnos_Admisiones' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAlumnos_Admisiones.paso_2_notasColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_3_resultados_pruebas() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_3_resultados_pruebasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_3_resultados_pruebas' in table 'Alumnos_Admisiones' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_3_resultados_pruebasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_3_dpi_padre() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_3_dpi_padreColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_3_dpi_padre' in table 'Alumnos_Admisiones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_3_dpi_padreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_3_dpi_madre() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_3_dpi_madreColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_3_dpi_madre' in table 'Alumnos_Admisiones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_3_dpi_madreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_3_dpi_encargado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_3_dpi_encargadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_3_dpi_encargado' in table 'Alumnos_Admisiones' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_3_dpi_encargadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_3_certificado_nac() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_3_certificado_nacColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_3_certificado_nac' in table 'Alumnos_Admisiones' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_3_certificado_nacColumn) = value
            End Set
        End Property
    End Class
    
End Class
