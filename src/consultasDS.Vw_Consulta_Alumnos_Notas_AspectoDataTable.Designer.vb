Option Strict Off
Option Explicit On

Partial Public Class consultasDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Vw_Consulta_Alumnos_InscripcionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of Vw_Consulta_Alumnos_InscripcionesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Vw_Consulta_Alumnos_InscripcionesRowChangingEvent) Is Nothing) Then
                RaiseEvent Vw_Consulta_Alumnos_InscripcionesRowChanging(Me, New Vw_Consulta_Alumnos_InscripcionesRowChangeEvent(CType(e.Row,Vw_Consulta_Alumnos_InscripcionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Vw_Consulta_Alumnos_InscripcionesRowDeletedEvent) Is Nothing) Then
                RaiseEvent Vw_Consulta_Alumnos_InscripcionesRowDeleted(Me, New Vw_Consulta_Alumnos_InscripcionesRowChangeEvent(CType(e.Row,Vw_Consulta_Alumnos_InscripcionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Vw_Consulta_Alumnos_InscripcionesRowDeletingEvent) Is Nothing) Then
                RaiseEvent Vw_Consulta_Alumnos_InscripcionesRowDeleting(Me, New Vw_Consulta_Alumnos_InscripcionesRowChangeEvent(CType(e.Row,Vw_Consulta_Alumnos_InscripcionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVw_Consulta_Alumnos_InscripcionesRow(ByVal row As Vw_Consulta_Alumnos_InscripcionesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As consultasDS = New consultasDS()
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
            attribute2.FixedValue = "Vw_Consulta_Alumnos_InscripcionesDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Vw_Consulta_Alumnos_Notas_AspectoDataTable
        Inherits Global.System.Data.TypedTableBase(Of Vw_Consulta_Alumnos_Notas_AspectoRow)
        
        Private columnciclo_id As Global.System.Data.DataColumn
        
        Private columngrupo_dsc As Global.System.Data.DataColumn
        
        Private columnseccion As Global.System.Data.DataColumn
        
        Private columnNombre_Alumno As Global.System.Data.DataColumn
        
        Private columnmateria_dsc As Global.System.Data.DataColumn
        
        Private columnaspecto_mat_id As Global.System.Data.DataColumn
        
        Private columnaspecto_dsc As Global.System.Data.DataColumn
        
        Private columninscripcion_id As Global.System.Data.DataColumn
        
        Private columnevaluacion_id As Global.System.Data.DataColumn
        
        Private columnP1_Nota As Global.System.Data.DataColumn
        
        Private columnP2_Nota As Global.System.Data.DataColumn
        
        Private columnP3_Nota As Global.System.Data.DataColumn
        
        Private columnP4_Nota As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Vw_Consulta_Alumnos_Notas_Aspecto"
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
        Public ReadOnly Property ciclo_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnciclo_id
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
        Public ReadOnly Property seccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnseccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nombre_AlumnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Alumno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property materia_dscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmateria_dsc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property aspecto_mat_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaspecto_mat_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property aspecto_dscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaspecto_dsc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property inscripcion_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninscripcion_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property evaluacion_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevaluacion_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P1_NotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP1_Nota
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P2_NotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP2_Nota
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P3_NotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP3_Nota
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P4_NotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4_Nota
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Vw_Consulta_Alumnos_Notas_AspectoRow
            Get
                Return CType(Me.Rows(index),Vw_Consulta_Alumnos_Notas_AspectoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Consulta_Alumnos_Notas_AspectoRowChanging As Vw_Consulta_Alumnos_Notas_AspectoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Consulta_Alumnos_Notas_AspectoRowChanged As Vw_Consulta_Alumnos_Notas_AspectoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Consulta_Alumnos_Notas_AspectoRowDeleting As Vw_Consulta_Alumnos_Notas_AspectoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Consulta_Alumnos_Notas_AspectoRowDeleted As Vw_Consulta_Alumnos_Notas_AspectoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVw_Consulta_Alumnos_Notas_AspectoRow(ByVal row As Vw_Consulta_Alumnos_Notas_AspectoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVw_Consulta_Alumnos_Notas_AspectoRow(ByVal ciclo_id As String, ByVal grupo_dsc As String, ByVal seccion As String, ByVal Nombre_Alumno As String, ByVal materia_dsc As String, ByVal aspecto_mat_id As Decimal, ByVal aspecto_dsc As String, ByVal inscripcion_id As Decimal, ByVal evaluacion_id As Decimal, ByVal P1_Nota As Decimal, ByVal P2_Nota As Decimal, ByVal P3_Nota As Decimal, ByVal P4_Nota As Decimal) As Vw_Consulta_Alumnos_Notas_AspectoRow
            Dim rowVw_Consulta_Alumnos_Notas_AspectoRow As Vw_Consulta_Alumnos_Notas_AspectoRow = CType(Me.NewRow,Vw_Consulta_Alumnos_Notas_AspectoRow)
            Dim columnValuesArray() As Object = New Object() {ciclo_id, grupo_dsc, seccion, Nombre_Alumno, materia_dsc, aspecto_mat_id, aspecto_dsc, inscripcion_id, evaluacion_id, P1_Nota, P2_Nota, P3_Nota, P4_Nota}
            rowVw_Consulta_Alumnos_Notas_AspectoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVw_Consulta_Alumnos_Notas_AspectoRow)
            Return rowVw_Consulta_Alumnos_Notas_AspectoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByevaluacion_id(ByVal evaluacion_id As Decimal) As Vw_Consulta_Alumnos_Notas_AspectoRow
            Return CType(Me.Rows.Find(New Object() {evaluacion_id}),Vw_Consulta_Alumnos_Notas_AspectoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Vw_Consulta_Alumnos_Notas_AspectoDataTable = CType(MyBase.Clone,Vw_Consulta_Alumnos_Notas_AspectoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Vw_Consulta_Alumnos_Notas_AspectoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnciclo_id = MyBase.Columns("ciclo_id")
            Me.columngrupo_dsc = MyBase.Columns("grupo_dsc")
            Me.columnseccion = MyBase.Columns("seccion")
            Me.columnNombre_Alumno = MyBase.Columns("Nombre_Alumno")
            Me.columnmateria_dsc = MyBase.Columns("materia_dsc")
            Me.columnaspecto_mat_id = MyBase.Columns("aspecto_mat_id")
            Me.columnaspecto_dsc = MyBase.Columns("aspecto_dsc")
            Me.columninscripcion_id = MyBase.Columns("inscripcion_id")
            Me.columnevaluacion_id = MyBase.Columns("evaluacion_id")
            Me.columnP1_Nota = MyBase.Columns("P1_Nota")
            Me.columnP2_Nota = MyBase.Columns("P2_Nota")
            Me.columnP3_Nota = MyBase.Columns("P3_Nota")
            Me.columnP4_Nota = MyBase.Columns("P4_Nota")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnciclo_id = New Global.System.Data.DataColumn("ciclo_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnciclo_id)
            Me.columngrupo_dsc = New Global.System.Data.DataColumn("grupo_dsc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrupo_dsc)
            Me.columnseccion = New Global.System.Data.DataColumn("seccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseccion)
            Me.columnNombre_Alumno = New Global.System.Data.DataColumn("Nombre_Alumno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Alumno)
            Me.columnmateria_dsc = New Global.System.Data.DataColumn("materia_dsc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmateria_dsc)
            Me.columnaspecto_mat_id = New Global.System.Data.DataColumn("aspecto_mat_id", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaspecto_mat_id)
            Me.columnaspecto_dsc = New Global.System.Data.DataColumn("aspecto_dsc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaspecto_dsc)
            Me.columninscripcion_id = New Global.System.Data.DataColumn("inscripcion_id", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninscripcion_id)
            Me.columnevaluacion_id = New Global.System.Data.DataColumn("evaluacion_id", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevaluacion_id)
            Me.columnP1_Nota = New Global.System.Data.DataColumn("P1_Nota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_Nota)
            Me.columnP2_Nota = New Global.System.Data.DataColumn("P2_Nota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_Nota)
            Me.columnP3_Nota = New Global.System.Data.DataColumn("P3_Nota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3_Nota)
            Me.columnP4_Nota = New Global.System.Data.DataColumn("P4_Nota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4_Nota)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnevaluacion_id}, true))
            Me.columnciclo_id.MaxLength = 25
            Me.columngrupo_dsc.AllowDBNull = false
            Me.columngrupo_dsc.MaxLength = 150
            Me.columnseccion.MaxLength = 1
            Me.columnNombre_Alumno.AllowDBNull = false
            Me.columnNombre_Alumno.MaxLength = 151
            Me.columnmateria_dsc.AllowDBNull = false
            Me.columnmateria_dsc.MaxLength = 150
            Me.columnaspecto_dsc.AllowDBNull = false
            Me.columnaspecto_dsc.MaxLength = 250
            Me.columnevaluacion_id.AllowDBNull = false
            Me.columnevaluacion_id.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVw_Consulta_Alumnos_Notas_AspectoRow() As Vw_Consulta_Alumnos_Notas_AspectoRow
            Return CType(Me.NewRow,Vw_Consulta_Alumnos_Notas_AspectoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Vw_Consulta_Alumnos_Notas_AspectoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Vw_Consulta_Alumnos_Notas_AspectoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Vw_Consulta_Alumnos_Notas_AspectoRowChangedEvent) Is Nothing) Then
                RaiseEvent Vw_Consulta_Alumnos_Notas_AspectoRowChanged(Me, New Vw_Consulta_Alumnos_Notas_AspectoRowChangeEvent(CType(e.Row,Vw_Consulta_Alumnos_Notas_AspectoRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
