Option Strict Off
Option Explicit On

Partial Public Class cobrosDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Vw_Consulta_Facturas_RecibosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Vw_Consulta_Facturas_RecibosRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fel_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFel_Documento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fel_ResponseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFel_Response
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fel_DescargaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFel_Descarga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property empresa_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnempresa_id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Vw_Consulta_Facturas_RecibosRow
            Get
                Return CType(Me.Rows(index),Vw_Consulta_Facturas_RecibosRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVw_Consulta_Facturas_RecibosRow(ByVal row As Vw_Consulta_Facturas_RecibosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVw_Consulta_Facturas_RecibosRow( _
                    ByVal transaccion_id As Decimal,  _
                    ByVal fecha As Date,  _
                    ByVal familia_id As Integer,  _
                    ByVal madre_nombres As String,  _
                    ByVal padre_nombres As String,  _
                    ByVal no_documento As Decimal,  _
                    ByVal documento_valido As Decimal,  _
                    ByVal documento_nombre As String,  _
                    ByVal documento_nit As String,  _
                    ByVal estatus_id As String,  _
                    ByVal estatus_dsc As String,  _
                    ByVal usuario_id As Integer,  _
                    ByVal usuario As String,  _
                    ByVal tipo_doc_id As String,  _
                    ByVal serie As String,  _
                    ByVal total As Decimal,  _
                    ByVal numero_documento As String,  _
                    ByVal empresa_dsc As String,  _
                    ByVal codigo_alterno As String,  _
                    ByVal Fel_Serie As String,  _
                    ByVal Fel_Documento As String,  _
                    ByVal Fel_Response As String,  _
                    ByVal Fel_Descarga As String,  _
                    ByVal empresa_id As Short) As Vw_Consulta_Facturas_RecibosRow
            Dim rowVw_Consulta_Facturas_RecibosRow As Vw_Consulta_Facturas_RecibosRow = CType(Me.NewRow,Vw_Consulta_Facturas_RecibosRow)
            Dim columnValuesArray() As Object = New Object() {transaccion_id, fecha, familia_id, madre_nombres, padre_nombres, no_documento, documento_valido, documento_nombre, documento_nit, estatus_id, estatus_dsc, usuario_id, usuario, tipo_doc_id, serie, total, numero_documento, empresa_dsc, codigo_alterno, Fel_Serie, Fel_Documento, Fel_Response, Fel_Descarga, empresa_id}
            rowVw_Consulta_Facturas_RecibosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVw_Consulta_Facturas_RecibosRow)
            Return rowVw_Consulta_Facturas_RecibosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBytransaccion_id(ByVal transaccion_id As Decimal) As Vw_Consulta_Facturas_RecibosRow
            Return CType(Me.Rows.Find(New Object() {transaccion_id}),Vw_Consulta_Facturas_RecibosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Vw_Consulta_Facturas_RecibosDataTable = CType(MyBase.Clone,Vw_Consulta_Facturas_RecibosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Vw_Consulta_Facturas_RecibosDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntransaccion_id = MyBase.Columns("transaccion_id")
            Me.columnfecha = MyBase.Columns("fecha")
            Me.columnfamilia_id = MyBase.Columns("familia_id")
            Me.columnmadre_nombres = MyBase.Columns("madre_nombres")
            Me.columnpadre_nombres = MyBase.Columns("padre_nombres")
            Me.columnno_documento = MyBase.Columns("no_documento")
            Me.columndocumento_valido = MyBase.Columns("documento_valido")
            Me.columndocumento_nombre = MyBase.Columns("documento_nombre")
            Me.columndocumento_nit = MyBase.Columns("documento_nit")
            Me.columnestatus_id = MyBase.Columns("estatus_id")
            Me.columnestatus_dsc = MyBase.Columns("estatus_dsc")
            Me.columnusuario_id = MyBase.Columns("usuario_id")
            Me.columnusuario = MyBase.Columns("usuario")
            Me.columntipo_doc_id = MyBase.Columns("tipo_doc_id")
            Me.columnserie = MyBase.Columns("serie")
            Me.columntotal = MyBase.Columns("total")
            Me.columnnumero_documento = MyBase.Columns("numero_documento")
            Me.columnempresa_dsc = MyBase.Columns("empresa_dsc")
            Me.columncodigo_alterno = MyBase.Columns("codigo_alterno")
            Me.columnFel_Serie = MyBase.Columns("Fel_Serie")
            Me.columnFel_Documento = MyBase.Columns("Fel_Documento")
            Me.columnFel_Response = MyBase.Columns("Fel_Response")
            Me.columnFel_Descarga = MyBase.Columns("Fel_Descarga")
            Me.columnempresa_id = MyBase.Columns("empresa_id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntransaccion_id = New Global.System.Data.DataColumn("transaccion_id", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransaccion_id)
            Me.columnfecha = New Global.System.Data.DataColumn("fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha)
            Me.columnfamilia_id = New Global.System.Data.DataColumn("familia_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfamilia_id)
            Me.columnmadre_nombres = New Global.System.Data.DataColumn("madre_nombres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmadre_nombres)
            Me.columnpadre_nombres = New Global.System.Data.DataColumn("padre_nombres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpadre_nombres)
            Me.columnno_documento = New Global.System.Data.DataColumn("no_documento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnno_documento)
            Me.columndocumento_valido = New Global.System.Data.DataColumn("documento_valido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocumento_valido)
            Me.columndocumento_nombre = New Global.System.Data.DataColumn("documento_nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocumento_nombre)
            Me.columndocumento_nit = New Global.System.Data.DataColumn("documento_nit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocumento_nit)
            Me.columnestatus_id = New Global.System.Data.DataColumn("estatus_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestatus_id)
            Me.columnestatus_dsc = New Global.System.Data.DataColumn("estatus_dsc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestatus_dsc)
            Me.columnusuario_id = New Global.System.Data.DataColumn("usuario_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusuario_id)
            Me.columnusuario = New Global.System.Data.DataColumn("usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusuario)
            Me.columntipo_doc_id = New Global.System.Data.DataColumn("tipo_doc_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo_doc_id)
            Me.columnserie = New Global.System.Data.DataColumn("serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnserie)
            Me.columntotal = New Global.System.Data.DataColumn("total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal)
            Me.columnnumero_documento = New Global.System.Data.DataColumn("numero_documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumero_documento)
            Me.columnempresa_dsc = New Global.System.Data.DataColumn("empresa_dsc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnempresa_dsc)
            Me.columncodigo_alterno = New Global.System.Data.DataColumn("codigo_alterno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo_alterno)
            Me.columnFel_Serie = New Global.System.Data.DataColumn("Fel_Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFel_Serie)
            Me.columnFel_Documento = New Global.System.Data.DataColumn("Fel_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFel_Documento)
            Me.columnFel_Response = New Global.System.Data.DataColumn("Fel_Response", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFel_Response)
            Me.columnFel_Descarga = New Global.System.Data.DataColumn("Fel_Descarga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFel_Descarga)
            Me.columnempresa_id = New Global.System.Data.DataColumn("empresa_id", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnempresa_id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntransaccion_id}, true))
            Me.columntransaccion_id.AllowDBNull = false
            Me.columntransaccion_id.Unique = true
            Me.columnfecha.AllowDBNull = false
            Me.columnfamilia_id.AllowDBNull = false
            Me.columnmadre_nombres.MaxLength = 175
            Me.columnpadre_nombres.MaxLength = 175
            Me.columnno_documento.AllowDBNull = false
            Me.columndocumento_nombre.AllowDBNull = false
            Me.columndocumento_nombre.MaxLength = 100
            Me.columndocumento_nit.AllowDBNull = false
            Me.columndocumento_nit.MaxLength = 50
            Me.columnestatus_id.AllowDBNull = false
            Me.columnestatus_id.MaxLength = 2
            Me.columnestatus_dsc.AllowDBNull = false
            Me.columnestatus_dsc.MaxLength = 100
            Me.columnusuario_id.AllowDBNull = false
            Me.columnusuario.MaxLength = 50
            Me.columntipo_doc_id.AllowDBNull = false
            Me.columntipo_doc_id.MaxLength = 2
            Me.columnserie.AllowDBNull = false
            Me.columnserie.MaxLength = 100
            Me.columnnumero_documento.MaxLength = 50
            Me.columnempresa_dsc.AllowDBNull = false
            Me.columnempresa_dsc.MaxLength = 75
            Me.columncodigo_alterno.MaxLength = 50
            Me.columnFel_Serie.MaxLength = 2147483647
            Me.columnFel_Documento.MaxLength = 2147483647
            Me.columnFel_Response.MaxLength = 2147483647
            Me.columnFel_Descarga.ReadOnly = true
            Me.columnFel_Descarga.MaxLength = 2147483647
            Me.columnempresa_id.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVw_Consulta_Facturas_RecibosRow() As Vw_Consulta_Facturas_RecibosRow
            Return CType(Me.NewRow,Vw_Consulta_Facturas_RecibosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Vw_Consulta_Facturas_RecibosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Vw_Consulta_Facturas_RecibosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Vw_Consulta_Facturas_RecibosRowChanged(Me, New Vw_Consulta_Facturas_RecibosRowChangeEvent(CType(e.Row,Vw_Consulta_Facturas_RecibosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Vw_Consulta_Facturas_RecibosRowChanging(Me, New Vw_Consulta_Facturas_RecibosRowChangeEvent(CType(e.Row,Vw_Consulta_Facturas_RecibosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Vw_Consulta_Facturas_RecibosRowDeleted(Me, New Vw_Consulta_Facturas_RecibosRowChangeEvent(CType(e.Row,Vw_Consulta_Facturas_RecibosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Vw_Consulta_Facturas_RecibosRowDeleting(Me, New Vw_Consulta_Facturas_RecibosRowChangeEvent(CType(e.Row,Vw_Consulta_Facturas_RecibosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVw_Consulta_Facturas_RecibosRow(ByVal row As Vw_Consulta_Facturas_RecibosRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As cobrosDS = New cobrosDS
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Vw_Consulta_Facturas_RecibosDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class Documentos_ValidosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Documentos_ValidosRow)
        
        Private columndocumento_id As Global.System.Data.DataColumn
        
        Private columnnumero_documento As Global.System.Data.DataColumn
        
        Private columnfecha_documento As Global.System.Data.DataColumn
        
        Private columnmonto As Global.System.Data.DataColumn
        
        Private columnobservaciones As Global.System.Data.DataColumn
        
        Private columnestatus_id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Documentos_Validos"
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
        Public ReadOnly Property documento_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndocumento_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property numero_documentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumero_documento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fecha_documentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha_documento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property montoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmonto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property observacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobservaciones
            End Get
        End Property
        
    End Class
    
End Class
