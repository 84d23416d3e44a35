Option Strict Off
Option Explicit On

Partial Public Class controlAlumnosDS
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As controlAlumnosDS = New controlAlumnosDS()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AlumnosDataTable
        Inherits Global.System.Data.TypedTableBase(Of AlumnosRow)
        
        Private columnalumno_id As Global.System.Data.DataColumn
        
        Private columnfamilia_id As Global.System.Data.DataColumn
        
        Private columncodigo_alterno As Global.System.Data.DataColumn
        
        Private columnalumno_nombres As Global.System.Data.DataColumn
        
        Private columnalumno_apellidos As Global.System.Data.DataColumn
        
        Private columnalumno_fecha_nac As Global.System.Data.DataColumn
        
        Private columnalumno_fotografia As Global.System.Data.DataColumn
        
        Private columnalumno_direccion As Global.System.Data.DataColumn
        
        Private columnalumno_email As Global.System.Data.DataColumn
        
        Private columnreligion_id As Global.System.Data.DataColumn
        
        Private columnnacionalidad_id As Global.System.Data.DataColumn
        
        Private columnalumno_medico_nombre As Global.System.Data.DataColumn
        
        Private columnalumno_medico_direccion As Global.System.Data.DataColumn
        
        Private columnalumno_medico_telefonos As Global.System.Data.DataColumn
        
        Private columnalumno_medico_hospital As Global.System.Data.DataColumn
        
        Private columnalumno_tipo_sangre As Global.System.Data.DataColumn
        
        Private columnalumno_servicio_emergencia As Global.System.Data.DataColumn
        
        Private columnalumno_servicio_emergencia_afiliacion As Global.System.Data.DataColumn
        
        Private columnalumno_servicio_emergencia_telefono As Global.System.Data.DataColumn
        
        Private columnfile_emergencia As Global.System.Data.DataColumn
        
        Private columnfecha_ultima_actualizacion As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Alumnos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property alumno_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalumno_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property familia_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfamilia_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property codigo_alternoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo_alterno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property alumno_nombresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalumno_nombres
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property alumno_apellidosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalumno_apellidos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property alumno_fecha_nacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalumno_fecha_nac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property alumno_fotografiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalumno_fotografia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property alumno_direccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalumno_direccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property alumno_emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalumno_email
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property religion_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreligion_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nacionalidad_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnacionalidad_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property alumno_medico_nombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalumno_medico_nombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property alumno_medico_direccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalumno_medico_direccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property alumno_medico_telefonosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalumno_medico_telefonos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property alumno_medico_hospitalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalumno_medico_hospital
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property alumno_tipo_sangreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalumno_tipo_sangre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property alumno_servicio_emergenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalumno_servicio_emergencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property alumno_servicio_emergencia_afiliacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalumno_servicio_emergencia_afiliacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property alumno_servicio_emergencia_telefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalumno_servicio_emergencia_telefono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property file_emergenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfile_emergencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fecha_ultima_actualizacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha_ultima_actualizacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AlumnosRow
            Get
                Return CType(Me.Rows(index),AlumnosRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AlumnosRowChanging As AlumnosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AlumnosRowChanged As AlumnosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AlumnosRowDeleting As AlumnosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AlumnosRowDeleted As AlumnosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAlumnosRow(ByVal row As AlumnosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAlumnosRow(ByVal familia_id As Integer, ByVal codigo_alterno As String, ByVal alumno_nombres As String, ByVal alumno_apellidos As String, ByVal alumno_fecha_nac As Date, ByVal alumno_fotografia() As Byte, ByVal alumno_direccion As String, ByVal alumno_email As String, ByVal religion_id As Short, ByVal nacionalidad_id As Short, ByVal alumno_medico_nombre As String, ByVal alumno_medico_direccion As String, ByVal alumno_medico_telefonos As String, ByVal alumno_medico_hospital As String, ByVal alumno_tipo_sangre As String, ByVal alumno_servicio_emergencia As Boolean, ByVal alumno_servicio_emergencia_afiliacion As String, ByVal alumno_servicio_emergencia_telefono As String, ByVal file_emergencia() As Byte, ByVal fecha_ultima_actualizacion As Date) As AlumnosRow
            Dim rowAlumnosRow As AlumnosRow = CType(Me.NewRow,AlumnosRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, familia_id, codigo_alterno, alumno_nombres, alumno_apellidos, alumno_fecha_nac, alumno_fotografia, alumno_direccion, alumno_email, religion_id, nacionalidad_id, alumno_medico_nombre, alumno_medico_direccion, alumno_medico_telefonos, alumno_medico_hospital, alumno_tipo_sangre, alumno_servicio_emergencia, alumno_servicio_emergencia_afiliacion, alumno_servicio_emergencia_telefono, file_emergencia, fecha_ultima_actualizacion}
            rowAlumnosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAlumnosRow)
            Return rowAlumnosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByalumno_id(ByVal alumno_id As Integer) As AlumnosRow
            Return CType(Me.Rows.Find(New Object() {alumno_id}),AlumnosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AlumnosDataTable = CType(MyBase.Clone,AlumnosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AlumnosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnalumno_id = MyBase.Columns("alumno_id")
            Me.columnfamilia_id = MyBase.Columns("familia_id")
            Me.columncodigo_alterno = MyBase.Columns("codigo_alterno")
            Me.columnalumno_nombres = MyBase.Columns("alumno_nombres")
            Me.columnalumno_apellidos = MyBase.Columns("alumno_apellidos")
            Me.columnalumno_fecha_nac = MyBase.Columns("alumno_fecha_nac")
            Me.columnalumno_fotografia = MyBase.Columns("alumno_fotografia")
            Me.columnalumno_direccion = MyBase.Columns("alumno_direccion")
            Me.columnalumno_email = MyBase.Columns("alumno_email")
            Me.columnreligion_id = MyBase.Columns("religion_id")
            Me.columnnacionalidad_id = MyBase.Columns("nacionalidad_id")
            Me.columnalumno_medico_nombre = MyBase.Columns("alumno_medico_nombre")
            Me.columnalumno_medico_direccion = MyBase.Columns("alumno_medico_direccion")
            Me.columnalumno_medico_telefonos = MyBase.Columns("alumno_medico_telefonos")
            Me.columnalumno_medico_hospital = MyBase.Columns("alumno_medico_hospital")
            Me.columnalumno_tipo_sangre = MyBase.Columns("alumno_tipo_sangre")
            Me.columnalumno_servicio_emergencia = MyBase.Columns("alumno_servicio_emergencia")
            Me.columnalumno_servicio_emergencia_afiliacion = MyBase.Columns("alumno_servicio_emergencia_afiliacion")
            Me.columnalumno_servicio_emergencia_telefono = MyBase.Columns("alumno_servicio_emergencia_telefono")
            Me.columnfile_emergencia = MyBase.Columns("file_emergencia")
            Me.columnfecha_ultima_actualizacion = MyBase.Columns("fecha_ultima_actualizacion")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnalumno_id = New Global.System.Data.DataColumn("alumno_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalumno_id)
            Me.columnfamilia_id = New Global.System.Data.DataColumn("familia_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfamilia_id)
            Me.columncodigo_alterno = New Global.System.Data.DataColumn("codigo_alterno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo_alterno)
            Me.columnalumno_nombres = New Global.System.Data.DataColumn("alumno_nombres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalumno_nombres)
            Me.columnalumno_apellidos = New Global.System.Data.DataColumn("alumno_apellidos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalumno_apellidos)
            Me.columnalumno_fecha_nac = New Global.System.Data.DataColumn("alumno_fecha_nac", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalumno_fecha_nac)
            Me.columnalumno_fotografia = New Global.System.Data.DataColumn("alumno_fotografia", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalumno_fotografia)
            Me.columnalumno_direccion = New Global.System.Data.DataColumn("alumno_direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalumno_direccion)
            Me.columnalumno_email = New Global.System.Data.DataColumn("alumno_email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalumno_email)
            Me.columnreligion_id = New Global.System.Data.DataColumn("religion_id", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreligion_id)
            Me.columnnacionalidad_id = New Global.System.Data.DataColumn("nacionalidad_id", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnacionalidad_id)
            Me.columnalumno_medico_nombre = New Global.System.Data.DataColumn("alumno_medico_nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalumno_medico_nombre)
            Me.columnalumno_medico_direccion = New Global.System.Data.DataColumn("alumno_medico_direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalumno_medico_direccion)
            Me.columnalumno_medico_telefonos = New Global.System.Data.DataColumn("alumno_medico_telefonos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalumno_medico_telefonos)
            Me.columnalumno_medico_hospital = New Global.System.Data.DataColumn("alumno_medico_hospital", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalumno_medico_hospital)
            Me.columnalumno_tipo_sangre = New Global.System.Data.DataColumn("alumno_tipo_sangre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalumno_tipo_sangre)
            Me.columnalumno_servicio_emergencia = New Global.System.Data.DataColumn("alumno_servicio_emergencia", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalumno_servicio_emergencia)
            Me.columnalumno_servicio_emergencia_afiliacion = New Global.System.Data.DataColumn("alumno_servicio_emergencia_afiliacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalumno_servicio_emergencia_afiliacion)
            Me.columnalumno_servicio_emergencia_telefono = New Global.System.Data.DataColumn("alumno_servicio_emergencia_telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalumno_servicio_emergencia_telefono)
            Me.columnfile_emergencia = New Global.System.Data.DataColumn("file_emergencia", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfile_emergencia)
            Me.columnfecha_ultima_actualizacion = New Global.System.Data.DataColumn("fecha_ultima_actualizacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_ultima_actualizacion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnalumno_id}, true))
            Me.columnalumno_id.AutoIncrement = true
            Me.columnalumno_id.AutoIncrementSeed = -1
            Me.columnalumno_id.AutoIncrementStep = -1
            Me.columnalumno_id.AllowDBNull = false
            Me.columnalumno_id.ReadOnly = true
            Me.columnalumno_id.Unique = true
            Me.columnfamilia_id.AllowDBNull = false
            Me.columncodigo_alterno.MaxLength = 50
            Me.columnalumno_nombres.AllowDBNull = false
            Me.columnalumno_nombres.MaxLength = 75
            Me.columnalumno_apellidos.AllowDBNull = false
            Me.columnalumno_apellidos.MaxLength = 75
            Me.columnalumno_direccion.MaxLength = 150
            Me.columnalumno_email.MaxLength = 50
            Me.columnalumno_medico_nombre.MaxLength = 75
            Me.columnalumno_medico_direccion.MaxLength = 150
            Me.columnalumno_medico_telefonos.MaxLength = 50
            Me.columnalumno_medico_hospital.MaxLength = 75
            Me.columnalumno_tipo_sangre.MaxLength = 5
            Me.columnalumno_servicio_emergencia_afiliacion.MaxLength = 50
            Me.columnalumno_servicio_emergencia_telefono.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAlumnosRow() As AlumnosRow
            Return CType(Me.NewRow,AlumnosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AlumnosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AlumnosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AlumnosRowChangedEvent) Is Nothing) Then
                RaiseEvent AlumnosRowChanged(Me, New AlumnosRowChangeEvent(CType(e.Row,AlumnosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AlumnosRowChangingEvent) Is Nothing) Then
                RaiseEvent AlumnosRowChanging(Me, New AlumnosRowChangeEvent(CType(e.Row,AlumnosRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
