Partial Public Class controlAlumnosDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Alumnos_AdmisionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of Alumnos_AdmisionesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAlumnos_AdmisionesRow( _
                    ByVal fecha_inicio As Date,  _
                    ByVal paso_1_padre_nombre As String,  _
                    ByVal paso_1_padre_dpi As String,  _
                    ByVal paso_1_padre_email As String,  _
                    ByVal paso_1_padre_telefono As String,  _
                    ByVal paso_1_madre_nombre As String,  _
                    ByVal paso_1_madre_dpi As String,  _
                    ByVal paso_1_madre_email As String,  _
                    ByVal paso_1_madre_telefono As String,  _
                    ByVal paso_1_encargado_nombre As String,  _
                    ByVal paso_1_encargado_dpi As String,  _
                    ByVal paso_1_encargado_email As String,  _
                    ByVal paso_1_encargado_telefono As String,  _
                    ByVal paso_1_alumno_nombre As String,  _
                    ByVal paso_1_alumno_fecha_nac As Date,  _
                    ByVal paso_1_alumno_grado As Integer,  _
                    ByVal paso_1_alumno_colegio As String,  _
                    ByVal paso_1_como_se_entero As String,  _
                    ByVal paso_1_otros_comentarios As String,  _
                    ByVal paso_1_fecha_asignada_reunion As Date,  _
                    ByVal paso_1_forma_reunion As String,  _
                    ByVal paso_2_observaciones_reunion As String,  _
                    ByVal paso_2_entrega_info_fecha As Date,  _
                    ByVal paso_2_cuotas As Short,  _
                    ByVal paso_2_hoja_solicitud As Boolean,  _
                    ByVal paso_2_formulario_desarrollo As Boolean,  _
                    ByVal paso_2_formulario_referencias As Boolean,  _
                    ByVal paso_2_entrega_requisitos_fecha As Date,  _
                    ByVal paso_2_formulario_desarrollo_2 As Boolean,  _
                    ByVal paso_2_formulario_referencias_2 As Boolean,  _
                    ByVal paso_2_hoja_solicitud_llena As Boolean,  _
                    ByVal paso_2_certificado_nac As Boolean,  _
                    ByVal paso_2_numero_recibo As String,  _
                    ByVal paso_2_monto_recibo As Decimal,  _
                    ByVal paso_2_fecha_recibo As Date,  _
                    ByVal paso_2_fecha_examen As Date,  _
                    ByVal paso_2_notas As String,  _
                    ByVal paso_3_resultados_pruebas As String,  _
                    ByVal paso_3_dpi_padre As Boolean,  _
                    ByVal paso_3_dpi_madre As Boolean,  _
                    ByVal paso_3_dpi_encargado As Boolean,  _
                    ByVal paso_3_certificado_nac As Boolean,  _
                    ByVal paso_3_certificado_med As Boolean,  _
                    ByVal paso_3_informe_califica As Boolean,  _
                    ByVal paso_3_solvencia_colegio As Boolean,  _
                    ByVal paso_3_fotografia As Boolean,  _
                    ByVal paso_3_informe_conducta As Boolean,  _
                    ByVal paso_3_observaciones As String,  _
                    ByVal paso_4_aceptado As Boolean,  _
                    ByVal paso_4_fecha_notificacion As Date,  _
                    ByVal paso_4_fecha_entrevista As Date,  _
                    ByVal paso_4_persona_atendera As String,  _
                    ByVal paso_4_observaciones As String) As Alumnos_AdmisionesRow
            Dim rowAlumnos_AdmisionesRow As Alumnos_AdmisionesRow = CType(Me.NewRow,Alumnos_AdmisionesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, fecha_inicio, paso_1_padre_nombre, paso_1_padre_dpi, paso_1_padre_email, paso_1_padre_telefono, paso_1_madre_nombre, paso_1_madre_dpi, paso_1_madre_email, paso_1_madre_telefono, paso_1_encargado_nombre, paso_1_encargado_dpi, paso_1_encargado_email, paso_1_encargado_telefono, paso_1_alumno_nombre, paso_1_alumno_fecha_nac, paso_1_alumno_grado, paso_1_alumno_colegio, paso_1_como_se_entero, paso_1_otros_comentarios, paso_1_fecha_asignada_reunion, paso_1_forma_reunion, paso_2_observaciones_reunion, paso_2_entrega_info_fecha, paso_2_cuotas, paso_2_hoja_solicitud, paso_2_formulario_desarrollo, paso_2_formulario_referencias, paso_2_entrega_requisitos_fecha, paso_2_formulario_desarrollo_2, paso_2_formulario_referencias_2, paso_2_hoja_solicitud_llena, paso_2_certificado_nac, paso_2_numero_recibo, paso_2_monto_recibo, paso_2_fecha_recibo, paso_2_fecha_examen, paso_2_notas, paso_3_resultados_pruebas, paso_3_dpi_padre, paso_3_dpi_madre, paso_3_dpi_encargado, paso_3_certificado_nac, paso_3_certificado_med, paso_3_informe_califica, paso_3_solvencia_colegio, paso_3_fotografia, paso_3_informe_conducta, paso_3_observaciones, paso_4_aceptado, paso_4_fecha_notificacion, paso_4_fecha_entrevista, paso_4_persona_atendera, paso_4_observaciones}
            rowAlumnos_AdmisionesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAlumnos_AdmisionesRow)
            Return rowAlumnos_AdmisionesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByadmision_id(ByVal admision_id As Integer) As Alumnos_AdmisionesRow
            Return CType(Me.Rows.Find(New Object() {admision_id}),Alumnos_AdmisionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Alumnos_AdmisionesDataTable = CType(MyBase.Clone,Alumnos_AdmisionesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Alumnos_AdmisionesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnadmision_id = MyBase.Columns("admision_id")
            Me.columnfecha_inicio = MyBase.Columns("fecha_inicio")
            Me.columnpaso_1_padre_nombre = MyBase.Columns("paso_1_padre_nombre")
            Me.columnpaso_1_padre_dpi = MyBase.Columns("paso_1_padre_dpi")
            Me.columnpaso_1_padre_email = MyBase.Columns("paso_1_padre_email")
            Me.columnpaso_1_padre_telefono = MyBase.Columns("paso_1_padre_telefono")
            Me.columnpaso_1_madre_nombre = MyBase.Columns("paso_1_madre_nombre")
            Me.columnpaso_1_madre_dpi = MyBase.Columns("paso_1_madre_dpi")
            Me.columnpaso_1_madre_email = MyBase.Columns("paso_1_madre_email")
            Me.columnpaso_1_madre_telefono = MyBase.Columns("paso_1_madre_telefono")
            Me.columnpaso_1_encargado_nombre = MyBase.Columns("paso_1_encargado_nombre")
            Me.columnpaso_1_encargado_dpi = MyBase.Columns("paso_1_encargado_dpi")
            Me.columnpaso_1_encargado_email = MyBase.Columns("paso_1_encargado_email")
            Me.columnpaso_1_encargado_telefono = MyBase.Columns("paso_1_encargado_telefono")
            Me.columnpaso_1_alumno_nombre = MyBase.Columns("paso_1_alumno_nombre")
            Me.columnpaso_1_alumno_fecha_nac = MyBase.Columns("paso_1_alumno_fecha_nac")
            Me.columnpaso_1_alumno_grado = MyBase.Columns("paso_1_alumno_grado")
            Me.columnpaso_1_alumno_colegio = MyBase.Columns("paso_1_alumno_colegio")
            Me.columnpaso_1_como_se_entero = MyBase.Columns("paso_1_como_se_entero")
            Me.columnpaso_1_otros_comentarios = MyBase.Columns("paso_1_otros_comentarios")
            Me.columnpaso_1_fecha_asignada_reunion = MyBase.Columns("paso_1_fecha_asignada_reunion")
            Me.columnpaso_1_forma_reunion = MyBase.Columns("paso_1_forma_reunion")
            Me.columnpaso_2_observaciones_reunion = MyBase.Columns("paso_2_observaciones_reunion")
            Me.columnpaso_2_entrega_info_fecha = MyBase.Columns("paso_2_entrega_info_fecha")
            Me.columnpaso_2_cuotas = MyBase.Columns("paso_2_cuotas")
            Me.columnpaso_2_hoja_solicitud = MyBase.Columns("paso_2_hoja_solicitud")
            Me.columnpaso_2_formulario_desarrollo = MyBase.Columns("paso_2_formulario_desarrollo")
            Me.columnpaso_2_formulario_referencias = MyBase.Columns("paso_2_formulario_referencias")
            Me.columnpaso_2_entrega_requisitos_fecha = MyBase.Columns("paso_2_entrega_requisitos_fecha")
            Me.columnpaso_2_formulario_desarrollo_2 = MyBase.Columns("paso_2_formulario_desarrollo_2")
            Me.columnpaso_2_formulario_referencias_2 = MyBase.Columns("paso_2_formulario_referencias_2")
            Me.columnpaso_2_hoja_solicitud_llena = MyBase.Columns("paso_2_hoja_solicitud_llena")
            Me.columnpaso_2_certificado_nac = MyBase.Columns("paso_2_certificado_nac")
            Me.columnpaso_2_numero_recibo = MyBase.Columns("paso_2_numero_recibo")
            Me.columnpaso_2_monto_recibo = MyBase.Columns("paso_2_monto_recibo")
            Me.columnpaso_2_fecha_recibo = MyBase.Columns("paso_2_fecha_recibo")
            Me.columnpaso_2_fecha_examen = MyBase.Columns("paso_2_fecha_examen")
            Me.columnpaso_2_notas = MyBase.Columns("paso_2_notas")
            Me.columnpaso_3_resultados_pruebas = MyBase.Columns("paso_3_resultados_pruebas")
            Me.columnpaso_3_dpi_padre = MyBase.Columns("paso_3_dpi_padre")
            Me.columnpaso_3_dpi_madre = MyBase.Columns("paso_3_dpi_madre")
            Me.columnpaso_3_dpi_encargado = MyBase.Columns("paso_3_dpi_encargado")
            Me.columnpaso_3_certificado_nac = MyBase.Columns("paso_3_certificado_nac")
            Me.columnpaso_3_certificado_med = MyBase.Columns("paso_3_certificado_med")
            Me.columnpaso_3_informe_califica = MyBase.Columns("paso_3_informe_califica")
            Me.columnpaso_3_solvencia_colegio = MyBase.Columns("paso_3_solvencia_colegio")
            Me.columnpaso_3_fotografia = MyBase.Columns("paso_3_fotografia")
            Me.columnpaso_3_informe_conducta = MyBase.Columns("paso_3_informe_conducta")
            Me.columnpaso_3_observaciones = MyBase.Columns("paso_3_observaciones")
            Me.columnpaso_4_aceptado = MyBase.Columns("paso_4_aceptado")
            Me.columnpaso_4_fecha_notificacion = MyBase.Columns("paso_4_fecha_notificacion")
            Me.columnpaso_4_fecha_entrevista = MyBase.Columns("paso_4_fecha_entrevista")
            Me.columnpaso_4_persona_atendera = MyBase.Columns("paso_4_persona_atendera")
            Me.columnpaso_4_observaciones = MyBase.Columns("paso_4_observaciones")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnadmision_id = New Global.System.Data.DataColumn("admision_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmision_id)
            Me.columnfecha_inicio = New Global.System.Data.DataColumn("fecha_inicio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_inicio)
            Me.columnpaso_1_padre_nombre = New Global.System.Data.DataColumn("paso_1_padre_nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_1_padre_nombre)
            Me.columnpaso_1_padre_dpi = New Global.System.Data.DataColumn("paso_1_padre_dpi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_1_padre_dpi)
            Me.columnpaso_1_padre_email = New Global.System.Data.DataColumn("paso_1_padre_email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_1_padre_email)
            Me.columnpaso_1_padre_telefono = New Global.System.Data.DataColumn("paso_1_padre_telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_1_padre_telefono)
            Me.columnpaso_1_madre_nombre = New Global.System.Data.DataColumn("paso_1_madre_nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_1_madre_nombre)
            Me.columnpaso_1_madre_dpi = New Global.System.Data.DataColumn("paso_1_madre_dpi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_1_madre_dpi)
            Me.columnpaso_1_madre_email = New Global.System.Data.DataColumn("paso_1_madre_email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_1_madre_email)
            Me.columnpaso_1_madre_telefono = New Global.System.Data.DataColumn("paso_1_madre_telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_1_madre_telefono)
            Me.columnpaso_1_encargado_nombre = New Global.System.Data.DataColumn("paso_1_encargado_nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_1_encargado_nombre)
            Me.columnpaso_1_encargado_dpi = New Global.System.Data.DataColumn("paso_1_encargado_dpi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_1_encargado_dpi)
            Me.columnpaso_1_encargado_email = New Global.System.Data.DataColumn("paso_1_encargado_email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_1_encargado_email)
            Me.columnpaso_1_encargado_telefono = New Global.System.Data.DataColumn("paso_1_encargado_telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_1_encargado_telefono)
            Me.columnpaso_1_alumno_nombre = New Global.System.Data.DataColumn("paso_1_alumno_nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_1_alumno_nombre)
            Me.columnpaso_1_alumno_fecha_nac = New Global.System.Data.DataColumn("paso_1_alumno_fecha_nac", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_1_alumno_fecha_nac)
            Me.columnpaso_1_alumno_grado = New Global.System.Data.DataColumn("paso_1_alumno_grado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_1_alumno_grado)
            Me.columnpaso_1_alumno_colegio = New Global.System.Data.DataColumn("paso_1_alumno_colegio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_1_alumno_colegio)
            Me.columnpaso_1_como_se_entero = New Global.System.Data.DataColumn("paso_1_como_se_entero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_1_como_se_entero)
            Me.columnpaso_1_otros_comentarios = New Global.System.Data.DataColumn("paso_1_otros_comentarios", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_1_otros_comentarios)
            Me.columnpaso_1_fecha_asignada_reunion = New Global.System.Data.DataColumn("paso_1_fecha_asignada_reunion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_1_fecha_asignada_reunion)
            Me.columnpaso_1_forma_reunion = New Global.System.Data.DataColumn("paso_1_forma_reunion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_1_forma_reunion)
            Me.columnpaso_2_observaciones_reunion = New Global.System.Data.DataColumn("paso_2_observaciones_reunion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_2_observaciones_reunion)
            Me.columnpaso_2_entrega_info_fecha = New Global.System.Data.DataColumn("paso_2_entrega_info_fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_2_entrega_info_fecha)
            Me.columnpaso_2_cuotas = New Global.System.Data.DataColumn("paso_2_cuotas", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_2_cuotas)
            Me.columnpaso_2_hoja_solicitud = New Global.System.Data.DataColumn("paso_2_hoja_solicitud", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_2_hoja_solicitud)
            Me.columnpaso_2_formulario_desarrollo = New Global.System.Data.DataColumn("paso_2_formulario_desarrollo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_2_formulario_desarrollo)
            Me.columnpaso_2_formulario_referencias = New Global.System.Data.DataColumn("paso_2_formulario_referencias", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_2_formulario_referencias)
            Me.columnpaso_2_entrega_requisitos_fecha = New Global.System.Data.DataColumn("paso_2_entrega_requisitos_fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_2_entrega_requisitos_fecha)
            Me.columnpaso_2_formulario_desarrollo_2 = New Global.System.Data.DataColumn("paso_2_formulario_desarrollo_2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_2_formulario_desarrollo_2)
            Me.columnpaso_2_formulario_referencias_2 = New Global.System.Data.DataColumn("paso_2_formulario_referencias_2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_2_formulario_referencias_2)
            Me.columnpaso_2_hoja_solicitud_llena = New Global.System.Data.DataColumn("paso_2_hoja_solicitud_llena", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_2_hoja_solicitud_llena)
            Me.columnpaso_2_certificado_nac = New Global.System.Data.DataColumn("paso_2_certificado_nac", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_2_certificado_nac)
            Me.columnpaso_2_numero_recibo = New Global.System.Data.DataColumn("paso_2_numero_recibo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_2_numero_recibo)
            Me.columnpaso_2_monto_recibo = New Global.System.Data.DataColumn("paso_2_monto_recibo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_2_monto_recibo)
            Me.columnpaso_2_fecha_recibo = New Global.System.Data.DataColumn("paso_2_fecha_recibo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_2_fecha_recibo)
            Me.columnpaso_2_fecha_examen = New Global.System.Data.DataColumn("paso_2_fecha_examen", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_2_fecha_examen)
            Me.columnpaso_2_notas = New Global.System.Data.DataColumn("paso_2_notas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_2_notas)
            Me.columnpaso_3_resultados_pruebas = New Global.System.Data.DataColumn("paso_3_resultados_pruebas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_3_resultados_pruebas)
            Me.columnpaso_3_dpi_padre = New Global.System.Data.DataColumn("paso_3_dpi_padre", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_3_dpi_padre)
            Me.columnpaso_3_dpi_madre = New Global.System.Data.DataColumn("paso_3_dpi_madre", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_3_dpi_madre)
            Me.columnpaso_3_dpi_encargado = New Global.System.Data.DataColumn("paso_3_dpi_encargado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_3_dpi_encargado)
            Me.columnpaso_3_certificado_nac = New Global.System.Data.DataColumn("paso_3_certificado_nac", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_3_certificado_nac)
            Me.columnpaso_3_certificado_med = New Global.System.Data.DataColumn("paso_3_certificado_med", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_3_certificado_med)
            Me.columnpaso_3_informe_califica = New Global.System.Data.DataColumn("paso_3_informe_califica", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_3_informe_califica)
            Me.columnpaso_3_solvencia_colegio = New Global.System.Data.DataColumn("paso_3_solvencia_colegio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_3_solvencia_colegio)
            Me.columnpaso_3_fotografia = New Global.System.Data.DataColumn("paso_3_fotografia", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_3_fotografia)
            Me.columnpaso_3_informe_conducta = New Global.System.Data.DataColumn("paso_3_informe_conducta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_3_informe_conducta)
            Me.columnpaso_3_observaciones = New Global.System.Data.DataColumn("paso_3_observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_3_observaciones)
            Me.columnpaso_4_aceptado = New Global.System.Data.DataColumn("paso_4_aceptado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_4_aceptado)
            Me.columnpaso_4_fecha_notificacion = New Global.System.Data.DataColumn("paso_4_fecha_notificacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_4_fecha_notificacion)
            Me.columnpaso_4_fecha_entrevista = New Global.System.Data.DataColumn("paso_4_fecha_entrevista", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_4_fecha_entrevista)
            Me.columnpaso_4_persona_atendera = New Global.System.Data.DataColumn("paso_4_persona_atendera", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_4_persona_atendera)
            Me.columnpaso_4_observaciones = New Global.System.Data.DataColumn("paso_4_observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_4_observaciones)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnadmision_id}, true))
            Me.columnadmision_id.AutoIncrement = true
            Me.columnadmision_id.AutoIncrementSeed = -1
            Me.columnadmision_id.AutoIncrementStep = -1
            Me.columnadmision_id.AllowDBNull = false
            Me.columnadmision_id.ReadOnly = true
            Me.columnadmision_id.Unique = true
            Me.columnpaso_1_padre_nombre.MaxLength = 75
            Me.columnpaso_1_padre_dpi.MaxLength = 50
            Me.columnpaso_1_padre_email.MaxLength = 50
            Me.columnpaso_1_padre_telefono.MaxLength = 50
            Me.columnpaso_1_madre_nombre.MaxLength = 75
            Me.columnpaso_1_madre_dpi.MaxLength = 50
            Me.columnpaso_1_madre_email.MaxLength = 50
            Me.columnpaso_1_madre_telefono.MaxLength = 50
            Me.columnpaso_1_encargado_nombre.MaxLength = 75
            Me.columnpaso_1_encargado_dpi.MaxLength = 50
            Me.columnpaso_1_encargado_email.MaxLength = 50
            Me.columnpaso_1_encargado_telefono.MaxLength = 50
            Me.columnpaso_1_alumno_nombre.MaxLength = 75
            Me.columnpaso_1_alumno_colegio.MaxLength = 50
            Me.columnpaso_1_como_se_entero.MaxLength = 75
            Me.columnpaso_1_otros_comentarios.MaxLength = 250
            Me.columnpaso_1_forma_reunion.MaxLength = 1
            Me.columnpaso_2_observaciones_reunion.MaxLength = 250
            Me.columnpaso_2_numero_recibo.MaxLength = 50
            Me.columnpaso_2_notas.MaxLength = 250
            Me.columnpaso_3_resultados_pruebas.MaxLength = 255
            Me.columnpaso_3_observaciones.MaxLength = 255
            Me.columnpaso_4_persona_atendera.MaxLength = 50
            Me.columnpaso_4_observaciones.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAlumnos_AdmisionesRow() As Alumnos_AdmisionesRow
            Return CType(Me.NewRow,Alumnos_AdmisionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Alumnos_AdmisionesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Alumnos_AdmisionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Alumnos_AdmisionesRowChanged(Me, New Alumnos_AdmisionesRowChangeEvent(CType(e.Row,Alumnos_AdmisionesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Alumnos_AdmisionesRowChanging(Me, New Alumnos_AdmisionesRowChangeEvent(CType(e.Row,Alumnos_AdmisionesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Alumnos_AdmisionesRowDeleted(Me, New Alumnos_AdmisionesRowChangeEvent(CType(e.Row,Alumnos_AdmisionesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Alumnos_AdmisionesRowDeleting(Me, New Alumnos_AdmisionesRowChangeEvent(CType(e.Row,Alumnos_AdmisionesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAlumnos_AdmisionesRow(ByVal row As Alumnos_AdmisionesRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
