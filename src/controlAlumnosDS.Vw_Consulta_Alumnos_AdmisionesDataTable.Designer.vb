Partial Public Class controlAlumnosDS
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Vw_Consulta_Alumnos_AdmisionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of Vw_Consulta_Alumnos_AdmisionesRow)
        
        Private columnadmision_id As Global.System.Data.DataColumn
        
        Private columnfecha_inicio As Global.System.Data.DataColumn
        
        Private columnpaso_1_padre_nombre As Global.System.Data.DataColumn
        
        Private columnpaso_1_madre_nombre As Global.System.Data.DataColumn
        
        Private columnpaso_1_encargado_nombre As Global.System.Data.DataColumn
        
        Private columnpaso_1_alumno_nombre As Global.System.Data.DataColumn
        
        Private columnPaso_Admision As Global.System.Data.DataColumn
        
        Private columngrupo_dsc As Global.System.Data.DataColumn
        
        Private columnpaso_1_padre_telefono As Global.System.Data.DataColumn
        
        Private columnpaso_1_madre_telefono As Global.System.Data.DataColumn
        
        Private columnpaso_1_encargado_telefono As Global.System.Data.DataColumn
        
        Private columnpaso_4_aceptado As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Vw_Consulta_Alumnos_Admisiones"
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
        Public ReadOnly Property admision_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmision_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fecha_inicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha_inicio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property paso_1_padre_nombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaso_1_padre_nombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property paso_1_madre_nombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaso_1_madre_nombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property paso_1_encargado_nombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaso_1_encargado_nombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property paso_1_alumno_nombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaso_1_alumno_nombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Paso_AdmisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaso_Admision
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grupo_dscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrupo_dsc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property paso_1_padre_telefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaso_1_padre_telefono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property paso_1_madre_telefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaso_1_madre_telefono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property paso_1_encargado_telefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaso_1_encargado_telefono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property paso_4_aceptadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaso_4_aceptado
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Vw_Consulta_Alumnos_AdmisionesRow
            Get
                Return CType(Me.Rows(index),Vw_Consulta_Alumnos_AdmisionesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Consulta_Alumnos_AdmisionesRowChanging As Vw_Consulta_Alumnos_AdmisionesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Consulta_Alumnos_AdmisionesRowChanged As Vw_Consulta_Alumnos_AdmisionesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Consulta_Alumnos_AdmisionesRowDeleting As Vw_Consulta_Alumnos_AdmisionesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Consulta_Alumnos_AdmisionesRowDeleted As Vw_Consulta_Alumnos_AdmisionesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVw_Consulta_Alumnos_AdmisionesRow(ByVal row As Vw_Consulta_Alumnos_AdmisionesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVw_Consulta_Alumnos_AdmisionesRow( _
                    ByVal fecha_inicio As Date,  _
                    ByVal paso_1_padre_nombre As String,  _
                    ByVal paso_1_madre_nombre As String,  _
                    ByVal paso_1_encargado_nombre As String,  _
                    ByVal paso_1_alumno_nombre As String,  _
                    ByVal Paso_Admision As String,  _
                    ByVal grupo_dsc As String,  _
                    ByVal paso_1_padre_telefono As String,  _
                    ByVal paso_1_madre_telefono As String,  _
                    ByVal paso_1_encargado_telefono As String,  _
                    ByVal paso_4_aceptado As Boolean) As Vw_Consulta_Alumnos_AdmisionesRow
            Dim rowVw_Consulta_Alumnos_AdmisionesRow As Vw_Consulta_Alumnos_AdmisionesRow = CType(Me.NewRow,Vw_Consulta_Alumnos_AdmisionesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, fecha_inicio, paso_1_padre_nombre, paso_1_madre_nombre, paso_1_encargado_nombre, paso_1_alumno_nombre, Paso_Admision, grupo_dsc, paso_1_padre_telefono, paso_1_madre_telefono, paso_1_encargado_telefono, paso_4_aceptado}
            rowVw_Consulta_Alumnos_AdmisionesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVw_Consulta_Alumnos_AdmisionesRow)
            Return rowVw_Consulta_Alumnos_AdmisionesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByadmision_id(ByVal admision_id As Integer) As Vw_Consulta_Alumnos_AdmisionesRow
            Return CType(Me.Rows.Find(New Object() {admision_id}),Vw_Consulta_Alumnos_AdmisionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Vw_Consulta_Alumnos_AdmisionesDataTable = CType(MyBase.Clone,Vw_Consulta_Alumnos_AdmisionesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Vw_Consulta_Alumnos_AdmisionesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnadmision_id = MyBase.Columns("admision_id")
            Me.columnfecha_inicio = MyBase.Columns("fecha_inicio")
            Me.columnpaso_1_padre_nombre = MyBase.Columns("paso_1_padre_nombre")
            Me.columnpaso_1_madre_nombre = MyBase.Columns("paso_1_madre_nombre")
            Me.columnpaso_1_encargado_nombre = MyBase.Columns("paso_1_encargado_nombre")
            Me.columnpaso_1_alumno_nombre = MyBase.Columns("paso_1_alumno_nombre")
            Me.columnPaso_Admision = MyBase.Columns("Paso_Admision")
            Me.columngrupo_dsc = MyBase.Columns("grupo_dsc")
            Me.columnpaso_1_padre_telefono = MyBase.Columns("paso_1_padre_telefono")
            Me.columnpaso_1_madre_telefono = MyBase.Columns("paso_1_madre_telefono")
            Me.columnpaso_1_encargado_telefono = MyBase.Columns("paso_1_encargado_telefono")
            Me.columnpaso_4_aceptado = MyBase.Columns("paso_4_aceptado")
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
            Me.columnpaso_1_madre_nombre = New Global.System.Data.DataColumn("paso_1_madre_nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_1_madre_nombre)
            Me.columnpaso_1_encargado_nombre = New Global.System.Data.DataColumn("paso_1_encargado_nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_1_encargado_nombre)
            Me.columnpaso_1_alumno_nombre = New Global.System.Data.DataColumn("paso_1_alumno_nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_1_alumno_nombre)
            Me.columnPaso_Admision = New Global.System.Data.DataColumn("Paso_Admision", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaso_Admision)
            Me.columngrupo_dsc = New Global.System.Data.DataColumn("grupo_dsc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrupo_dsc)
            Me.columnpaso_1_padre_telefono = New Global.System.Data.DataColumn("paso_1_padre_telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_1_padre_telefono)
            Me.columnpaso_1_madre_telefono = New Global.System.Data.DataColumn("paso_1_madre_telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_1_madre_telefono)
            Me.columnpaso_1_encargado_telefono = New Global.System.Data.DataColumn("paso_1_encargado_telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_1_encargado_telefono)
            Me.columnpaso_4_aceptado = New Global.System.Data.DataColumn("paso_4_aceptado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaso_4_aceptado)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnadmision_id}, true))
            Me.columnadmision_id.AutoIncrement = true
            Me.columnadmision_id.AutoIncrementSeed = -1
            Me.columnadmision_id.AutoIncrementStep = -1
            Me.columnadmision_id.AllowDBNull = false
            Me.columnadmision_id.ReadOnly = true
            Me.columnadmision_id.Unique = true
            Me.columnpaso_1_padre_nombre.MaxLength = 75
            Me.columnpaso_1_madre_nombre.MaxLength = 75
            Me.columnpaso_1_encargado_nombre.MaxLength = 75
            Me.columnpaso_1_alumno_nombre.MaxLength = 75
            Me.columnPaso_Admision.ReadOnly = true
            Me.columnPaso_Admision.MaxLength = 6
            Me.columngrupo_dsc.MaxLength = 150
            Me.columnpaso_1_padre_telefono.MaxLength = 50
            Me.columnpaso_1_madre_telefono.MaxLength = 50
            Me.columnpaso_1_encargado_telefono.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVw_Consulta_Alumnos_AdmisionesRow() As Vw_Consulta_Alumnos_AdmisionesRow
            Return CType(Me.NewRow,Vw_Consulta_Alumnos_AdmisionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Vw_Consulta_Alumnos_AdmisionesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Vw_Consulta_Alumnos_AdmisionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Vw_Consulta_Alumnos_AdmisionesRowChangedEvent) Is Nothing) Then
                RaiseEvent Vw_Consulta_Alumnos_AdmisionesRowChanged(Me, New Vw_Consulta_Alumnos_AdmisionesRowChangeEvent(CType(e.Row,Vw_Consulta_Alumnos_AdmisionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Vw_Consulta_Alumnos_AdmisionesRowChangingEvent) Is Nothing) Then
                RaiseEvent Vw_Consulta_Alumnos_AdmisionesRowChanging(Me, New Vw_Consulta_Alumnos_AdmisionesRowChangeEvent(CType(e.Row,Vw_Consulta_Alumnos_AdmisionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Vw_Consulta_Alumnos_AdmisionesRowDeletedEvent) Is Nothing) Then
                RaiseEvent Vw_Consulta_Alumnos_AdmisionesRowDeleted(Me, New Vw_Consulta_Alumnos_AdmisionesRowChangeEvent(CType(e.Row,Vw_Consulta_Alumnos_AdmisionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Vw_Consulta_Alumnos_AdmisionesRowDeletingEvent) Is Nothing) Then
                RaiseEvent Vw_Consulta_Alumnos_AdmisionesRowDeleting(Me, New Vw_Consulta_Alumnos_AdmisionesRowChangeEvent(CType(e.Row,Vw_Consulta_Alumnos_AdmisionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVw_Consulta_Alumnos_AdmisionesRow(ByVal row As Vw_Consulta_Alumnos_AdmisionesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As controlAlumnosDS = New controlAlumnosDS()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Vw_Consulta_Alumnos_AdmisionesDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
End Class
