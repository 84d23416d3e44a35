Option Strict Off
Option Explicit On

Partial Public Class consultasDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Vw_Consulta_Alumnos_Notas_MateriaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Vw_Consulta_Alumnos_Notas_MateriaRow)
        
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
            attribute2.FixedValue = "Vw_Consulta_Alumnos_Notas_MateriaDataTable"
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
    Partial Public Class Vw_Grupos_Notas_AvanceDataTable
        Inherits Global.System.Data.TypedTableBase(Of Vw_Grupos_Notas_AvanceRow)
        
        Private columnciclo_id As Global.System.Data.DataColumn
        
        Private columngrupo_id As Global.System.Data.DataColumn
        
        Private columngrupo_dsc As Global.System.Data.DataColumn
        
        Private columnseccion As Global.System.Data.DataColumn
        
        Private columnmateria_id As Global.System.Data.DataColumn
        
        Private columnmateria_dsc As Global.System.Data.DataColumn
        
        Private columnaspectos_asignados_materia As Global.System.Data.DataColumn
        
        Private columnalumnos_asignados_grupo As Global.System.Data.DataColumn
        
        Private columntotal_aspectos_esperados As Global.System.Data.DataColumn
        
        Private columntotal_aspectos_ingresadosP1 As Global.System.Data.DataColumn
        
        Private columnPctAvanceP1 As Global.System.Data.DataColumn
        
        Private columntotal_aspectos_ingresadosP2 As Global.System.Data.DataColumn
        
        Private columnPctAvanceP2 As Global.System.Data.DataColumn
        
        Private columntotal_aspectos_ingresadosP3 As Global.System.Data.DataColumn
        
        Private columnPctAvanceP3 As Global.System.Data.DataColumn
        
        Private columntotal_aspectos_ingresadosP4 As Global.System.Data.DataColumn
        
        Private columnPctAvanceP4 As Global.System.Data.DataColumn
        
        Private columnmaestro_id As Global.System.Data.DataColumn
        
        Private columnmaestro_nombre As Global.System.Data.DataColumn
        
        Private columncoordinador_id As Global.System.Data.DataColumn
        
        Private columncoordinador_nombre As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Vw_Grupos_Notas_Avance"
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
        Public ReadOnly Property grupo_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrupo_id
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
        Public ReadOnly Property materia_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmateria_id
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
        Public ReadOnly Property aspectos_asignados_materiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaspectos_asignados_materia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property alumnos_asignados_grupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalumnos_asignados_grupo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property total_aspectos_esperadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal_aspectos_esperados
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property total_aspectos_ingresadosP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal_aspectos_ingresadosP1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PctAvanceP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPctAvanceP1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property total_aspectos_ingresadosP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal_aspectos_ingresadosP2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PctAvanceP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPctAvanceP2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property total_aspectos_ingresadosP3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal_aspectos_ingresadosP3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PctAvanceP3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPctAvanceP3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property total_aspectos_ingresadosP4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal_aspectos_ingresadosP4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PctAvanceP4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPctAvanceP4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property maestro_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmaestro_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property maestro_nombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmaestro_nombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property coordinador_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncoordinador_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property coordinador_nombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncoordinador_nombre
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Vw_Grupos_Notas_AvanceRow
            Get
                Return CType(Me.Rows(index),Vw_Grupos_Notas_AvanceRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Grupos_Notas_AvanceRowChanging As Vw_Grupos_Notas_AvanceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Grupos_Notas_AvanceRowChanged As Vw_Grupos_Notas_AvanceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Grupos_Notas_AvanceRowDeleting As Vw_Grupos_Notas_AvanceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Grupos_Notas_AvanceRowDeleted As Vw_Grupos_Notas_AvanceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVw_Grupos_Notas_AvanceRow(ByVal row As Vw_Grupos_Notas_AvanceRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVw_Grupos_Notas_AvanceRow( _
                    ByVal ciclo_id As Short,  _
                    ByVal grupo_id As Integer,  _
                    ByVal grupo_dsc As String,  _
                    ByVal seccion As String,  _
                    ByVal materia_id As Integer,  _
                    ByVal materia_dsc As String,  _
                    ByVal aspectos_asignados_materia As Integer,  _
                    ByVal alumnos_asignados_grupo As Integer,  _
                    ByVal total_aspectos_esperados As Integer,  _
                    ByVal total_aspectos_ingresadosP1 As Integer,  _
                    ByVal PctAvanceP1 As Decimal,  _
                    ByVal total_aspectos_ingresadosP2 As Integer,  _
                    ByVal PctAvanceP2 As Decimal,  _
                    ByVal total_aspectos_ingresadosP3 As Integer,  _
                    ByVal PctAvanceP3 As Decimal,  _
                    ByVal total_aspectos_ingresadosP4 As Integer,  _
                    ByVal PctAvanceP4 As Decimal,  _
                    ByVal maestro_id As Integer,  _
                    ByVal maestro_nombre As String,  _
                    ByVal coordinador_id As Integer,  _
                    ByVal coordinador_nombre As String) As Vw_Grupos_Notas_AvanceRow
            Dim rowVw_Grupos_Notas_AvanceRow As Vw_Grupos_Notas_AvanceRow = CType(Me.NewRow,Vw_Grupos_Notas_AvanceRow)
            Dim columnValuesArray() As Object = New Object() {ciclo_id, grupo_id, grupo_dsc, seccion, materia_id, materia_dsc, aspectos_asignados_materia, alumnos_asignados_grupo, total_aspectos_esperados, total_aspectos_ingresadosP1, PctAvanceP1, total_aspectos_ingresadosP2, PctAvanceP2, total_aspectos_ingresadosP3, PctAvanceP3, total_aspectos_ingresadosP4, PctAvanceP4, maestro_id, maestro_nombre, coordinador_id, coordinador_nombre}
            rowVw_Grupos_Notas_AvanceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVw_Grupos_Notas_AvanceRow)
            Return rowVw_Grupos_Notas_AvanceRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Vw_Grupos_Notas_AvanceDataTable = CType(MyBase.Clone,Vw_Grupos_Notas_AvanceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Vw_Grupos_Notas_AvanceDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnciclo_id = MyBase.Columns("ciclo_id")
            Me.columngrupo_id = MyBase.Columns("grupo_id")
            Me.columngrupo_dsc = MyBase.Columns("grupo_dsc")
            Me.columnseccion = MyBase.Columns("seccion")
            Me.columnmateria_id = MyBase.Columns("materia_id")
            Me.columnmateria_dsc = MyBase.Columns("materia_dsc")
            Me.columnaspectos_asignados_materia = MyBase.Columns("aspectos_asignados_materia")
            Me.columnalumnos_asignados_grupo = MyBase.Columns("alumnos_asignados_grupo")
            Me.columntotal_aspectos_esperados = MyBase.Columns("total_aspectos_esperados")
            Me.columntotal_aspectos_ingresadosP1 = MyBase.Columns("total_aspectos_ingresadosP1")
            Me.columnPctAvanceP1 = MyBase.Columns("PctAvanceP1")
            Me.columntotal_aspectos_ingresadosP2 = MyBase.Columns("total_aspectos_ingresadosP2")
            Me.columnPctAvanceP2 = MyBase.Columns("PctAvanceP2")
            Me.columntotal_aspectos_ingresadosP3 = MyBase.Columns("total_aspectos_ingresadosP3")
            Me.columnPctAvanceP3 = MyBase.Columns("PctAvanceP3")
            Me.columntotal_aspectos_ingresadosP4 = MyBase.Columns("total_aspectos_ingresadosP4")
            Me.columnPctAvanceP4 = MyBase.Columns("PctAvanceP4")
            Me.columnmaestro_id = MyBase.Columns("maestro_id")
            Me.columnmaestro_nombre = MyBase.Columns("maestro_nombre")
            Me.columncoordinador_id = MyBase.Columns("coordinador_id")
            Me.columncoordinador_nombre = MyBase.Columns("coordinador_nombre")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnciclo_id = New Global.System.Data.DataColumn("ciclo_id", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnciclo_id)
            Me.columngrupo_id = New Global.System.Data.DataColumn("grupo_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrupo_id)
            Me.columngrupo_dsc = New Global.System.Data.DataColumn("grupo_dsc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrupo_dsc)
            Me.columnseccion = New Global.System.Data.DataColumn("seccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseccion)
            Me.columnmateria_id = New Global.System.Data.DataColumn("materia_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmateria_id)
            Me.columnmateria_dsc = New Global.System.Data.DataColumn("materia_dsc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmateria_dsc)
            Me.columnaspectos_asignados_materia = New Global.System.Data.DataColumn("aspectos_asignados_materia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaspectos_asignados_materia)
            Me.columnalumnos_asignados_grupo = New Global.System.Data.DataColumn("alumnos_asignados_grupo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalumnos_asignados_grupo)
            Me.columntotal_aspectos_esperados = New Global.System.Data.DataColumn("total_aspectos_esperados", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_aspectos_esperados)
            Me.columntotal_aspectos_ingresadosP1 = New Global.System.Data.DataColumn("total_aspectos_ingresadosP1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_aspectos_ingresadosP1)
            Me.columnPctAvanceP1 = New Global.System.Data.DataColumn("PctAvanceP1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPctAvanceP1)
            Me.columntotal_aspectos_ingresadosP2 = New Global.System.Data.DataColumn("total_aspectos_ingresadosP2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_aspectos_ingresadosP2)
            Me.columnPctAvanceP2 = New Global.System.Data.DataColumn("PctAvanceP2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPctAvanceP2)
            Me.columntotal_aspectos_ingresadosP3 = New Global.System.Data.DataColumn("total_aspectos_ingresadosP3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_aspectos_ingresadosP3)
            Me.columnPctAvanceP3 = New Global.System.Data.DataColumn("PctAvanceP3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPctAvanceP3)
            Me.columntotal_aspectos_ingresadosP4 = New Global.System.Data.DataColumn("total_aspectos_ingresadosP4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_aspectos_ingresadosP4)
            Me.columnPctAvanceP4 = New Global.System.Data.DataColumn("PctAvanceP4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPctAvanceP4)
            Me.columnmaestro_id = New Global.System.Data.DataColumn("maestro_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmaestro_id)
            Me.columnmaestro_nombre = New Global.System.Data.DataColumn("maestro_nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmaestro_nombre)
            Me.columncoordinador_id = New Global.System.Data.DataColumn("coordinador_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoordinador_id)
            Me.columncoordinador_nombre = New Global.System.Data.DataColumn("coordinador_nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoordinador_nombre)
            Me.columnciclo_id.AllowDBNull = false
            Me.columngrupo_id.AllowDBNull = false
            Me.columngrupo_dsc.AllowDBNull = false
            Me.columngrupo_dsc.MaxLength = 150
            Me.columnseccion.MaxLength = 1
            Me.columnmateria_dsc.AllowDBNull = false
            Me.columnmateria_dsc.MaxLength = 150
            Me.columntotal_aspectos_esperados.ReadOnly = true
            Me.columntotal_aspectos_ingresadosP1.ReadOnly = true
            Me.columnPctAvanceP1.ReadOnly = true
            Me.columntotal_aspectos_ingresadosP2.ReadOnly = true
            Me.columnPctAvanceP2.ReadOnly = true
            Me.columntotal_aspectos_ingresadosP3.ReadOnly = true
            Me.columnPctAvanceP3.ReadOnly = true
            Me.columntotal_aspectos_ingresadosP4.ReadOnly = true
            Me.columnPctAvanceP4.ReadOnly = true
            Me.columnmaestro_nombre.MaxLength = 150
            Me.columncoordinador_nombre.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVw_Grupos_Notas_AvanceRow() As Vw_Grupos_Notas_AvanceRow
            Return CType(Me.NewRow,Vw_Grupos_Notas_AvanceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Vw_Grupos_Notas_AvanceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Vw_Grupos_Notas_AvanceRow)
        End Function
        
    End Class
    
End Class
