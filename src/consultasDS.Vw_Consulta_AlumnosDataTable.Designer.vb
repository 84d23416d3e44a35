Option Strict Off
Option Explicit On

Partial Public Class consultasDS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Vw_Consulta_AlumnosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Vw_Consulta_AlumnosRow)
        
        Private columnalumno_id As Global.System.Data.DataColumn
        
        Private columnGrupo_Ciclo_Activo As Global.System.Data.DataColumn
        
        Private columnSeccion_Ciclo_Activo As Global.System.Data.DataColumn
        
        Private columnalumno_apellidos As Global.System.Data.DataColumn
        
        Private columnalumno_nombres As Global.System.Data.DataColumn
        
        Private columncod_alumno As Global.System.Data.DataColumn
        
        Private columncod_fam As Global.System.Data.DataColumn
        
        Private columnNombre_Padre As Global.System.Data.DataColumn
        
        Private columnCelular_Padre As Global.System.Data.DataColumn
        
        Private columnNombre_Madre As Global.System.Data.DataColumn
        
        Private columnCelular_Madre As Global.System.Data.DataColumn
        
        Private columnNombre_Encargado As Global.System.Data.DataColumn
        
        Private columnCelular_Encargado As Global.System.Data.DataColumn
        
        Private columnciclo_dsc As Global.System.Data.DataColumn
        
        Private columnciclo_id As Global.System.Data.DataColumn
        
        Private columnmadre_email As Global.System.Data.DataColumn
        
        Private columnpadre_email As Global.System.Data.DataColumn
        
        Private columnencargado_email As Global.System.Data.DataColumn
        
        Private columnalumno_fecha_nac As Global.System.Data.DataColumn
        
        Private columnmodalidad_dsc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Vw_Consulta_Alumnos"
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
        Public ReadOnly Property Grupo_Ciclo_ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo_Ciclo_Activo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Seccion_Ciclo_ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeccion_Ciclo_Activo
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
        Public ReadOnly Property alumno_nombresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalumno_nombres
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cod_alumnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_alumno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cod_famColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_fam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nombre_PadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Padre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Celular_PadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCelular_Padre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nombre_MadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Madre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Celular_MadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCelular_Madre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nombre_EncargadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Encargado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Celular_EncargadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCelular_Encargado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ciclo_dscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnciclo_dsc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ciclo_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnciclo_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property madre_emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmadre_email
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property padre_emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpadre_email
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property encargado_emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnencargado_email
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
        Public ReadOnly Property modalidad_dscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmodalidad_dsc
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Vw_Consulta_AlumnosRow
            Get
                Return CType(Me.Rows(index),Vw_Consulta_AlumnosRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Consulta_AlumnosRowChanging As Vw_Consulta_AlumnosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Consulta_AlumnosRowChanged As Vw_Consulta_AlumnosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Consulta_AlumnosRowDeleting As Vw_Consulta_AlumnosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Consulta_AlumnosRowDeleted As Vw_Consulta_AlumnosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVw_Consulta_AlumnosRow(ByVal row As Vw_Consulta_AlumnosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVw_Consulta_AlumnosRow(ByVal alumno_id As Integer, ByVal Grupo_Ciclo_Activo As String, ByVal Seccion_Ciclo_Activo As String, ByVal alumno_apellidos As String, ByVal alumno_nombres As String, ByVal cod_alumno As String, ByVal cod_fam As String, ByVal Nombre_Padre As String, ByVal Celular_Padre As String, ByVal Nombre_Madre As String, ByVal Celular_Madre As String, ByVal Nombre_Encargado As String, ByVal Celular_Encargado As String, ByVal ciclo_dsc As String, ByVal ciclo_id As Short, ByVal madre_email As String, ByVal padre_email As String, ByVal encargado_email As String, ByVal alumno_fecha_nac As Date, ByVal modalidad_dsc As String) As Vw_Consulta_AlumnosRow
            Dim rowVw_Consulta_AlumnosRow As Vw_Consulta_AlumnosRow = CType(Me.NewRow,Vw_Consulta_AlumnosRow)
            Dim columnValuesArray() As Object = New Object() {alumno_id, Grupo_Ciclo_Activo, Seccion_Ciclo_Activo, alumno_apellidos, alumno_nombres, cod_alumno, cod_fam, Nombre_Padre, Celular_Padre, Nombre_Madre, Celular_Madre, Nombre_Encargado, Celular_Encargado, ciclo_dsc, ciclo_id, madre_email, padre_email, encargado_email, alumno_fecha_nac, modalidad_dsc}
            rowVw_Consulta_AlumnosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVw_Consulta_AlumnosRow)
            Return rowVw_Consulta_AlumnosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByalumno_id(ByVal alumno_id As Integer) As Vw_Consulta_AlumnosRow
            Return CType(Me.Rows.Find(New Object() {alumno_id}),Vw_Consulta_AlumnosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Vw_Consulta_AlumnosDataTable = CType(MyBase.Clone,Vw_Consulta_AlumnosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Vw_Consulta_AlumnosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnalumno_id = MyBase.Columns("alumno_id")
            Me.columnGrupo_Ciclo_Activo = MyBase.Columns("Grupo_Ciclo_Activo")
            Me.columnSeccion_Ciclo_Activo = MyBase.Columns("Seccion_Ciclo_Activo")
            Me.columnalumno_apellidos = MyBase.Columns("alumno_apellidos")
            Me.columnalumno_nombres = MyBase.Columns("alumno_nombres")
            Me.columncod_alumno = MyBase.Columns("cod_alumno")
            Me.columncod_fam = MyBase.Columns("cod_fam")
            Me.columnNombre_Padre = MyBase.Columns("Nombre_Padre")
            Me.columnCelular_Padre = MyBase.Columns("Celular_Padre")
            Me.columnNombre_Madre = MyBase.Columns("Nombre_Madre")
            Me.columnCelular_Madre = MyBase.Columns("Celular_Madre")
            Me.columnNombre_Encargado = MyBase.Columns("Nombre_Encargado")
            Me.columnCelular_Encargado = MyBase.Columns("Celular_Encargado")
            Me.columnciclo_dsc = MyBase.Columns("ciclo_dsc")
            Me.columnciclo_id = MyBase.Columns("ciclo_id")
            Me.columnmadre_email = MyBase.Columns("madre_email")
            Me.columnpadre_email = MyBase.Columns("padre_email")
            Me.columnencargado_email = MyBase.Columns("encargado_email")
            Me.columnalumno_fecha_nac = MyBase.Columns("alumno_fecha_nac")
            Me.columnmodalidad_dsc = MyBase.Columns("modalidad_dsc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnalumno_id = New Global.System.Data.DataColumn("alumno_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalumno_id)
            Me.columnGrupo_Ciclo_Activo = New Global.System.Data.DataColumn("Grupo_Ciclo_Activo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo_Ciclo_Activo)
            Me.columnSeccion_Ciclo_Activo = New Global.System.Data.DataColumn("Seccion_Ciclo_Activo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeccion_Ciclo_Activo)
            Me.columnalumno_apellidos = New Global.System.Data.DataColumn("alumno_apellidos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalumno_apellidos)
            Me.columnalumno_nombres = New Global.System.Data.DataColumn("alumno_nombres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalumno_nombres)
            Me.columncod_alumno = New Global.System.Data.DataColumn("cod_alumno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_alumno)
            Me.columncod_fam = New Global.System.Data.DataColumn("cod_fam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_fam)
            Me.columnNombre_Padre = New Global.System.Data.DataColumn("Nombre_Padre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Padre)
            Me.columnCelular_Padre = New Global.System.Data.DataColumn("Celular_Padre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCelular_Padre)
            Me.columnNombre_Madre = New Global.System.Data.DataColumn("Nombre_Madre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Madre)
            Me.columnCelular_Madre = New Global.System.Data.DataColumn("Celular_Madre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCelular_Madre)
            Me.columnNombre_Encargado = New Global.System.Data.DataColumn("Nombre_Encargado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Encargado)
            Me.columnCelular_Encargado = New Global.System.Data.DataColumn("Celular_Encargado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCelular_Encargado)
            Me.columnciclo_dsc = New Global.System.Data.DataColumn("ciclo_dsc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnciclo_dsc)
            Me.columnciclo_id = New Global.System.Data.DataColumn("ciclo_id", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnciclo_id)
            Me.columnmadre_email = New Global.System.Data.DataColumn("madre_email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmadre_email)
            Me.columnpadre_email = New Global.System.Data.DataColumn("padre_email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpadre_email)
            Me.columnencargado_email = New Global.System.Data.DataColumn("encargado_email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnencargado_email)
            Me.columnalumno_fecha_nac = New Global.System.Data.DataColumn("alumno_fecha_nac", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalumno_fecha_nac)
            Me.columnmodalidad_dsc = New Global.System.Data.DataColumn("modalidad_dsc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmodalidad_dsc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnalumno_id}, true))
            Me.columnalumno_id.AllowDBNull = false
            Me.columnalumno_id.Unique = true
            Me.columnGrupo_Ciclo_Activo.MaxLength = 150
            Me.columnSeccion_Ciclo_Activo.MaxLength = 1
            Me.columnalumno_apellidos.AllowDBNull = false
            Me.columnalumno_apellidos.MaxLength = 75
            Me.columnalumno_nombres.AllowDBNull = false
            Me.columnalumno_nombres.MaxLength = 75
            Me.columncod_alumno.MaxLength = 50
            Me.columncod_fam.MaxLength = 50
            Me.columnNombre_Padre.ReadOnly = true
            Me.columnNombre_Padre.MaxLength = 151
            Me.columnCelular_Padre.MaxLength = 50
            Me.columnNombre_Madre.ReadOnly = true
            Me.columnNombre_Madre.MaxLength = 151
            Me.columnCelular_Madre.MaxLength = 50
            Me.columnNombre_Encargado.ReadOnly = true
            Me.columnNombre_Encargado.MaxLength = 151
            Me.columnCelular_Encargado.MaxLength = 50
            Me.columnciclo_dsc.MaxLength = 25
            Me.columnmadre_email.MaxLength = 50
            Me.columnpadre_email.MaxLength = 50
            Me.columnencargado_email.MaxLength = 50
            Me.columnmodalidad_dsc.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVw_Consulta_AlumnosRow() As Vw_Consulta_AlumnosRow
            Return CType(Me.NewRow,Vw_Consulta_AlumnosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Vw_Consulta_AlumnosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Vw_Consulta_AlumnosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Vw_Consulta_AlumnosRowChangedEvent) Is Nothing) Then
                RaiseEvent Vw_Consulta_AlumnosRowChanged(Me, New Vw_Consulta_AlumnosRowChangeEvent(CType(e.Row,Vw_Consulta_AlumnosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Vw_Consulta_AlumnosRowChangingEvent) Is Nothing) Then
                RaiseEvent Vw_Consulta_AlumnosRowChanging(Me, New Vw_Consulta_AlumnosRowChangeEvent(CType(e.Row,Vw_Consulta_AlumnosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Vw_Consulta_AlumnosRowDeletedEvent) Is Nothing) Then
                RaiseEvent Vw_Consulta_AlumnosRowDeleted(Me, New Vw_Consulta_AlumnosRowChangeEvent(CType(e.Row,Vw_Consulta_AlumnosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Vw_Consulta_AlumnosRowDeletingEvent) Is Nothing) Then
                RaiseEvent Vw_Consulta_AlumnosRowDeleting(Me, New Vw_Consulta_AlumnosRowChangeEvent(CType(e.Row,Vw_Consulta_AlumnosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVw_Consulta_AlumnosRow(ByVal row As Vw_Consulta_AlumnosRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
