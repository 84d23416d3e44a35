Option Strict Off
Option Explicit On

Partial Public Class controlAlumnosDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Vw_Consulta_Familias_CorreosRow
        Inherits Global.System.Data.DataRow
        
        Private tableVw_Consulta_Familias_Correos As Vw_Consulta_Familias_CorreosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispadre_emailNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Familias_Correos.padre_emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpadre_emailNull()
            Me(Me.tableVw_Consulta_Familias_Correos.padre_emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismadre_emailNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Familias_Correos.madre_emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmadre_emailNull()
            Me(Me.tableVw_Consulta_Familias_Correos.madre_emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isencargado_emailNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Familias_Correos.encargado_emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setencargado_emailNull()
            Me(Me.tableVw_Consulta_Familias_Correos.encargado_emailColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Vw_Consulta_Alumnos_AdmisionesRow
        Inherits Global.System.Data.DataRow
        
        Private tableVw_Consulta_Alumnos_Admisiones As Vw_Consulta_Alumnos_AdmisionesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVw_Consulta_Alumnos_Admisiones = CType(Me.Table,Vw_Consulta_Alumnos_AdmisionesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property admision_id() As Integer
            Get
                Return CType(Me(Me.tableVw_Consulta_Alumnos_Admisiones.admision_idColumn),Integer)
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Admisiones.admision_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fecha_inicio() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Admisiones.fecha_inicioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fecha_inicio' in table 'Vw_Consulta_Alumnos_Admisiones' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Admisiones.fecha_inicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_1_padre_nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Admisiones.paso_1_padre_nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_1_padre_nombre' in table 'Vw_Consulta_Alumnos_Admisiones"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Admisiones.paso_1_padre_nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_1_madre_nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Admisiones.paso_1_madre_nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_1_madre_nombre' in table 'Vw_Consulta_Alumnos_Admisiones"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Admisiones.paso_1_madre_nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_1_encargado_nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Admisiones.paso_1_encargado_nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_1_encargado_nombre' in table 'Vw_Consulta_Alumnos_Admision"& _ 
                            "es' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Admisiones.paso_1_encargado_nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_1_alumno_nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Admisiones.paso_1_alumno_nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_1_alumno_nombre' in table 'Vw_Consulta_Alumnos_Admisiones"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Admisiones.paso_1_alumno_nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Paso_Admision() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Admisiones.Paso_AdmisionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paso_Admision' in table 'Vw_Consulta_Alumnos_Admisiones' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Admisiones.Paso_AdmisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grupo_dsc() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Admisiones.grupo_dscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grupo_dsc' in table 'Vw_Consulta_Alumnos_Admisiones' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Admisiones.grupo_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_1_padre_telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Admisiones.paso_1_padre_telefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_1_padre_telefono' in table 'Vw_Consulta_Alumnos_Admision"& _ 
                            "es' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Admisiones.paso_1_padre_telefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_1_madre_telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Admisiones.paso_1_madre_telefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_1_madre_telefono' in table 'Vw_Consulta_Alumnos_Admision"& _ 
                            "es' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Admisiones.paso_1_madre_telefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_1_encargado_telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Admisiones.paso_1_encargado_telefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_1_encargado_telefono' in table 'Vw_Consulta_Alumnos_Admis"& _ 
                            "iones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Admisiones.paso_1_encargado_telefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_4_aceptado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Admisiones.paso_4_aceptadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_4_aceptado' in table 'Vw_Consulta_Alumnos_Admisiones' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Admisiones.paso_4_aceptadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfecha_inicioNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos_Admisiones.fecha_inicioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfecha_inicioNull()
            Me(Me.tableVw_Consulta_Alumnos_Admisiones.fecha_inicioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispaso_1_padre_nombreNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos_Admisiones.paso_1_padre_nombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpaso_1_padre_nombreNull()
            Me(Me.tableVw_Consulta_Alumnos_Admisiones.paso_1_padre_nombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispaso_1_madre_nombreNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos_Admisiones.paso_1_madre_nombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpaso_1_madre_nombreNull()
            Me(Me.tableVw_Consulta_Alumnos_Admisiones.paso_1_madre_nombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispaso_1_encargado_nombreNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos_Admisiones.paso_1_encargado_nombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpaso_1_encargado_nombreNull()
            Me(Me.tableVw_Consulta_Alumnos_Admisiones.paso_1_encargado_nombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispaso_1_alumno_nombreNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos_Admisiones.paso_1_alumno_nombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpaso_1_alumno_nombreNull()
            Me(Me.tableVw_Consulta_Alumnos_Admisiones.paso_1_alumno_nombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPaso_AdmisionNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos_Admisiones.Paso_AdmisionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPaso_AdmisionNull()
            Me(Me.tableVw_Consulta_Alumnos_Admisiones.Paso_AdmisionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isgrupo_dscNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos_Admisiones.grupo_dscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setgrupo_dscNull()
            Me(Me.tableVw_Consulta_Alumnos_Admisiones.grupo_dscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispaso_1_padre_telefonoNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos_Admisiones.paso_1_padre_telefonoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpaso_1_padre_telefonoNull()
            Me(Me.tableVw_Consulta_Alumnos_Admisiones.paso_1_padre_telefonoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispaso_1_madre_telefonoNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos_Admisiones.paso_1_madre_telefonoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpaso_1_madre_telefonoNull()
            Me(Me.tableVw_Consulta_Alumnos_Admisiones.paso_1_madre_telefonoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispaso_1_encargado_telefonoNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos_Admisiones.paso_1_encargado_telefonoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpaso_1_encargado_telefonoNull()
            Me(Me.tableVw_Consulta_Alumnos_Admisiones.paso_1_encargado_telefonoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispaso_4_aceptadoNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos_Admisiones.paso_4_aceptadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpaso_4_aceptadoNull()
            Me(Me.tableVw_Consulta_Alumnos_Admisiones.paso_4_aceptadoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Alumnos_AdmisionesRow
        Inherits Global.System.Data.DataRow
        
        Private tableAlumnos_Admisiones As Alumnos_AdmisionesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAlumnos_Admisiones = CType(Me.Table,Alumnos_AdmisionesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property admision_id() As Integer
            Get
                Return CType(Me(Me.tableAlumnos_Admisiones.admision_idColumn),Integer)
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.admision_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fecha_inicio() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.fecha_inicioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fecha_inicio' in table 'Alumnos_Admisiones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.fecha_inicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_1_padre_nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_1_padre_nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_1_padre_nombre' in table 'Alumnos_Admisiones' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_1_padre_nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_1_padre_dpi() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_1_padre_dpiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_1_padre_dpi' in table 'Alumnos_Admisiones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_1_padre_dpiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_1_padre_email() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_1_padre_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_1_padre_email' in table 'Alumnos_Admisiones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_1_padre_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_1_padre_telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_1_padre_telefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_1_padre_telefono' in table 'Alumnos_Admisiones' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_1_padre_telefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_1_madre_nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_1_madre_nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_1_madre_nombre' in table 'Alumnos_Admisiones' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_1_madre_nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_1_madre_dpi() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_1_madre_dpiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_1_madre_dpi' in table 'Alumnos_Admisiones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_1_madre_dpiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property paso_1_madre_email() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlumnos_Admisiones.paso_1_madre_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paso_1_madre_email' in table 'Alumnos_Admisiones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlumnos_Admisiones.paso_1_madre_emailColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
