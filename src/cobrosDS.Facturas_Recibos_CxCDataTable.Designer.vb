Option Strict Off
Option Explicit On

Partial Public Class cobrosDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Facturas_Recibos_CxCDataTable
        Inherits Global.System.Data.TypedTableBase(Of Facturas_Recibos_CxCRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sesionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsesion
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Facturas_Recibos_CxCRow
            Get
                Return CType(Me.Rows(index),Facturas_Recibos_CxCRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Facturas_Recibos_CxCRowChanging As Facturas_Recibos_CxCRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Facturas_Recibos_CxCRowChanged As Facturas_Recibos_CxCRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Facturas_Recibos_CxCRowDeleting As Facturas_Recibos_CxCRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Facturas_Recibos_CxCRowDeleted As Facturas_Recibos_CxCRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddFacturas_Recibos_CxCRow(ByVal row As Facturas_Recibos_CxCRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddFacturas_Recibos_CxCRow( _
                    ByVal cuenta_por_cobrar_id As Decimal,  _
                    ByVal inscripcion_id As Decimal,  _
                    ByVal alumno_id As Integer,  _
                    ByVal cod_alumno As String,  _
                    ByVal Alumno_Nombre As String,  _
                    ByVal grupo_id As Integer,  _
                    ByVal grupo_dsc As String,  _
                    ByVal ciclo_dsc As String,  _
                    ByVal ciclo_id As Short,  _
                    ByVal concepto_dsc As String,  _
                    ByVal concepto_caja As String,  _
                    ByVal monto As Decimal,  _
                    ByVal fecha_inicio As Date,  _
                    ByVal fecha_vencimiento As Date,  _
                    ByVal familia_id As Integer,  _
                    ByVal cod_fam As String,  _
                    ByVal estatus_id As String,  _
                    ByVal estatus_dsc As String,  _
                    ByVal observaciones As String,  _
                    ByVal usuario As String,  _
                    ByVal concepto_id As Integer,  _
                    ByVal fecha_pago As Date,  _
                    ByVal documento_pago As Decimal,  _
                    ByVal empresa_id As Short,  _
                    ByVal emite_documento As Boolean,  _
                    ByVal tipo_doc_id As String,  _
                    ByVal numero_documento As String,  _
                    ByVal cajero As Short,  _
                    ByVal sesion As Date) As Facturas_Recibos_CxCRow
            Dim rowFacturas_Recibos_CxCRow As Facturas_Recibos_CxCRow = CType(Me.NewRow,Facturas_Recibos_CxCRow)
            Dim columnValuesArray() As Object = New Object() {cuenta_por_cobrar_id, inscripcion_id, alumno_id, cod_alumno, Alumno_Nombre, grupo_id, grupo_dsc, ciclo_dsc, ciclo_id, concepto_dsc, concepto_caja, monto, fecha_inicio, fecha_vencimiento, familia_id, cod_fam, estatus_id, estatus_dsc, observaciones, usuario, concepto_id, fecha_pago, documento_pago, empresa_id, emite_documento, tipo_doc_id, numero_documento, cajero, sesion}
            rowFacturas_Recibos_CxCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFacturas_Recibos_CxCRow)
            Return rowFacturas_Recibos_CxCRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Facturas_Recibos_CxCDataTable = CType(MyBase.Clone,Facturas_Recibos_CxCDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Facturas_Recibos_CxCDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncuenta_por_cobrar_id = MyBase.Columns("cuenta_por_cobrar_id")
            Me.columninscripcion_id = MyBase.Columns("inscripcion_id")
            Me.columnalumno_id = MyBase.Columns("alumno_id")
            Me.columncod_alumno = MyBase.Columns("cod_alumno")
            Me.columnAlumno_Nombre = MyBase.Columns("Alumno_Nombre")
            Me.columngrupo_id = MyBase.Columns("grupo_id")
            Me.columngrupo_dsc = MyBase.Columns("grupo_dsc")
            Me.columnciclo_dsc = MyBase.Columns("ciclo_dsc")
            Me.columnciclo_id = MyBase.Columns("ciclo_id")
            Me.columnconcepto_dsc = MyBase.Columns("concepto_dsc")
            Me.columnconcepto_caja = MyBase.Columns("concepto_caja")
            Me.columnmonto = MyBase.Columns("monto")
            Me.columnfecha_inicio = MyBase.Columns("fecha_inicio")
            Me.columnfecha_vencimiento = MyBase.Columns("fecha_vencimiento")
            Me.columnfamilia_id = MyBase.Columns("familia_id")
            Me.columncod_fam = MyBase.Columns("cod_fam")
            Me.columnestatus_id = MyBase.Columns("estatus_id")
            Me.columnestatus_dsc = MyBase.Columns("estatus_dsc")
            Me.columnobservaciones = MyBase.Columns("observaciones")
            Me.columnusuario = MyBase.Columns("usuario")
            Me.columnconcepto_id = MyBase.Columns("concepto_id")
            Me.columnfecha_pago = MyBase.Columns("fecha_pago")
            Me.columndocumento_pago = MyBase.Columns("documento_pago")
            Me.columnempresa_id = MyBase.Columns("empresa_id")
            Me.columnemite_documento = MyBase.Columns("emite_documento")
            Me.columntipo_doc_id = MyBase.Columns("tipo_doc_id")
            Me.columnnumero_documento = MyBase.Columns("numero_documento")
            Me.columncajero = MyBase.Columns("cajero")
            Me.columnsesion = MyBase.Columns("sesion")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columncuenta_por_cobrar_id = New Global.System.Data.DataColumn("cuenta_por_cobrar_id", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncuenta_por_cobrar_id)
            Me.columninscripcion_id = New Global.System.Data.DataColumn("inscripcion_id", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninscripcion_id)
            Me.columnalumno_id = New Global.System.Data.DataColumn("alumno_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalumno_id)
            Me.columncod_alumno = New Global.System.Data.DataColumn("cod_alumno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_alumno)
            Me.columnAlumno_Nombre = New Global.System.Data.DataColumn("Alumno_Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlumno_Nombre)
            Me.columngrupo_id = New Global.System.Data.DataColumn("grupo_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrupo_id)
            Me.columngrupo_dsc = New Global.System.Data.DataColumn("grupo_dsc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrupo_dsc)
            Me.columnciclo_dsc = New Global.System.Data.DataColumn("ciclo_dsc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnciclo_dsc)
            Me.columnciclo_id = New Global.System.Data.DataColumn("ciclo_id", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnciclo_id)
            Me.columnconcepto_dsc = New Global.System.Data.DataColumn("concepto_dsc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconcepto_dsc)
            Me.columnconcepto_caja = New Global.System.Data.DataColumn("concepto_caja", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconcepto_caja)
            Me.columnmonto = New Global.System.Data.DataColumn("monto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmonto)
            Me.columnfecha_inicio = New Global.System.Data.DataColumn("fecha_inicio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_inicio)
            Me.columnfecha_vencimiento = New Global.System.Data.DataColumn("fecha_vencimiento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_vencimiento)
            Me.columnfamilia_id = New Global.System.Data.DataColumn("familia_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfamilia_id)
            Me.columncod_fam = New Global.System.Data.DataColumn("cod_fam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_fam)
            Me.columnestatus_id = New Global.System.Data.DataColumn("estatus_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestatus_id)
            Me.columnestatus_dsc = New Global.System.Data.DataColumn("estatus_dsc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestatus_dsc)
            Me.columnobservaciones = New Global.System.Data.DataColumn("observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobservaciones)
            Me.columnusuario = New Global.System.Data.DataColumn("usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusuario)
            Me.columnconcepto_id = New Global.System.Data.DataColumn("concepto_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconcepto_id)
            Me.columnfecha_pago = New Global.System.Data.DataColumn("fecha_pago", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_pago)
            Me.columndocumento_pago = New Global.System.Data.DataColumn("documento_pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocumento_pago)
            Me.columnempresa_id = New Global.System.Data.DataColumn("empresa_id", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnempresa_id)
            Me.columnemite_documento = New Global.System.Data.DataColumn("emite_documento", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemite_documento)
            Me.columntipo_doc_id = New Global.System.Data.DataColumn("tipo_doc_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo_doc_id)
            Me.columnnumero_documento = New Global.System.Data.DataColumn("numero_documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumero_documento)
            Me.columncajero = New Global.System.Data.DataColumn("cajero", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncajero)
            Me.columnsesion = New Global.System.Data.DataColumn("sesion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsesion)
            Me.columncuenta_por_cobrar_id.AllowDBNull = false
            Me.columninscripcion_id.AllowDBNull = false
            Me.columnalumno_id.AllowDBNull = false
            Me.columncod_alumno.MaxLength = 50
            Me.columnAlumno_Nombre.AllowDBNull = false
            Me.columnAlumno_Nombre.MaxLength = 151
            Me.columngrupo_id.AllowDBNull = false
            Me.columngrupo_dsc.AllowDBNull = false
            Me.columngrupo_dsc.MaxLength = 150
            Me.columnciclo_dsc.MaxLength = 25
            Me.columnciclo_id.AllowDBNull = false
            Me.columnconcepto_dsc.MaxLength = 150
            Me.columnconcepto_caja.MaxLength = 150
            Me.columnmonto.AllowDBNull = false
            Me.columnfecha_inicio.AllowDBNull = false
            Me.columnfecha_vencimiento.AllowDBNull = false
            Me.columncod_fam.MaxLength = 50
            Me.columnestatus_id.MaxLength = 2
            Me.columnestatus_dsc.MaxLength = 100
            Me.columnobservaciones.MaxLength = 255
            Me.columnusuario.MaxLength = 50
            Me.columnconcepto_id.AllowDBNull = false
            Me.columntipo_doc_id.MaxLength = 2
            Me.columnnumero_documento.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewFacturas_Recibos_CxCRow() As Facturas_Recibos_CxCRow
            Return CType(Me.NewRow,Facturas_Recibos_CxCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Facturas_Recibos_CxCRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Facturas_Recibos_CxCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Facturas_Recibos_CxCRowChanged(Me, New Facturas_Recibos_CxCRowChangeEvent(CType(e.Row,Facturas_Recibos_CxCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Facturas_Recibos_CxCRowChanging(Me, New Facturas_Recibos_CxCRowChangeEvent(CType(e.Row,Facturas_Recibos_CxCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Facturas_Recibos_CxCRowDeleted(Me, New Facturas_Recibos_CxCRowChangeEvent(CType(e.Row,Facturas_Recibos_CxCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Facturas_Recibos_CxCRowDeleting(Me, New Facturas_Recibos_CxCRowChangeEvent(CType(e.Row,Facturas_Recibos_CxCRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveFacturas_Recibos_CxCRow(ByVal row As Facturas_Recibos_CxCRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As cobrosDS = New cobrosDS()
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
            attribute2.FixedValue = "Facturas_Recibos_CxCDataTable"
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
    Partial Public Class Vw_Consulta_Notas_CreditoDataTable
        Inherits Global.System.Data.TypedTableBase(Of Vw_Consulta_Notas_CreditoRow)
        
        Private columnnota_id As Global.System.Data.DataColumn
        
        Private columnnota_fecha As Global.System.Data.DataColumn
        
        Private columnnota_serie As Global.System.Data.DataColumn
        
        Private columnnota_numero As Global.System.Data.DataColumn
        
        Private columnnota_monto As Global.System.Data.DataColumn
        
        Private columnnota_observaciones As Global.System.Data.DataColumn
        
        Private columnno_factura As Global.System.Data.DataColumn
        
        Private columnserie_factura As Global.System.Data.DataColumn
        
        Private columnempresa_id As Global.System.Data.DataColumn
        
        Private columnempresa_dsc As Global.System.Data.DataColumn
        
        Private columnFel_Documento As Global.System.Data.DataColumn
        
        Private columnFel_Message As Global.System.Data.DataColumn
        
        Private columnFel_Serie As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Vw_Consulta_Notas_Credito"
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
        Public ReadOnly Property nota_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnota_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nota_fechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnota_fecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nota_serieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnota_serie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nota_numeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnota_numero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nota_montoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnota_monto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nota_observacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnota_observaciones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property no_facturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnno_factura
            End Get
        End Property
        
    End Class
    
End Class
