Option Strict Off
Option Explicit On

Partial Public Class cobrosDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Vw_Consulta_Notas_CreditoDataTable
        Inherits Global.System.Data.TypedTableBase(Of Vw_Consulta_Notas_CreditoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property serie_facturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnserie_factura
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property empresa_dscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnempresa_dsc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fel_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFel_Documento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fel_MessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFel_Message
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fel_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFel_Serie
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Vw_Consulta_Notas_CreditoRow
            Get
                Return CType(Me.Rows(index),Vw_Consulta_Notas_CreditoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Consulta_Notas_CreditoRowChanging As Vw_Consulta_Notas_CreditoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Consulta_Notas_CreditoRowChanged As Vw_Consulta_Notas_CreditoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Consulta_Notas_CreditoRowDeleting As Vw_Consulta_Notas_CreditoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Consulta_Notas_CreditoRowDeleted As Vw_Consulta_Notas_CreditoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVw_Consulta_Notas_CreditoRow(ByVal row As Vw_Consulta_Notas_CreditoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVw_Consulta_Notas_CreditoRow( _
                    ByVal nota_id As Decimal,  _
                    ByVal nota_fecha As Date,  _
                    ByVal nota_serie As String,  _
                    ByVal nota_numero As Decimal,  _
                    ByVal nota_monto As Decimal,  _
                    ByVal nota_observaciones As String,  _
                    ByVal no_factura As Decimal,  _
                    ByVal serie_factura As String,  _
                    ByVal empresa_id As Short,  _
                    ByVal empresa_dsc As String,  _
                    ByVal Fel_Documento As String,  _
                    ByVal Fel_Message As String,  _
                    ByVal Fel_Serie As String) As Vw_Consulta_Notas_CreditoRow
            Dim rowVw_Consulta_Notas_CreditoRow As Vw_Consulta_Notas_CreditoRow = CType(Me.NewRow,Vw_Consulta_Notas_CreditoRow)
            Dim columnValuesArray() As Object = New Object() {nota_id, nota_fecha, nota_serie, nota_numero, nota_monto, nota_observaciones, no_factura, serie_factura, empresa_id, empresa_dsc, Fel_Documento, Fel_Message, Fel_Serie}
            rowVw_Consulta_Notas_CreditoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVw_Consulta_Notas_CreditoRow)
            Return rowVw_Consulta_Notas_CreditoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBynota_id(ByVal nota_id As Decimal) As Vw_Consulta_Notas_CreditoRow
            Return CType(Me.Rows.Find(New Object() {nota_id}),Vw_Consulta_Notas_CreditoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Vw_Consulta_Notas_CreditoDataTable = CType(MyBase.Clone,Vw_Consulta_Notas_CreditoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Vw_Consulta_Notas_CreditoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnota_id = MyBase.Columns("nota_id")
            Me.columnnota_fecha = MyBase.Columns("nota_fecha")
            Me.columnnota_serie = MyBase.Columns("nota_serie")
            Me.columnnota_numero = MyBase.Columns("nota_numero")
            Me.columnnota_monto = MyBase.Columns("nota_monto")
            Me.columnnota_observaciones = MyBase.Columns("nota_observaciones")
            Me.columnno_factura = MyBase.Columns("no_factura")
            Me.columnserie_factura = MyBase.Columns("serie_factura")
            Me.columnempresa_id = MyBase.Columns("empresa_id")
            Me.columnempresa_dsc = MyBase.Columns("empresa_dsc")
            Me.columnFel_Documento = MyBase.Columns("Fel_Documento")
            Me.columnFel_Message = MyBase.Columns("Fel_Message")
            Me.columnFel_Serie = MyBase.Columns("Fel_Serie")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnota_id = New Global.System.Data.DataColumn("nota_id", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnota_id)
            Me.columnnota_fecha = New Global.System.Data.DataColumn("nota_fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnota_fecha)
            Me.columnnota_serie = New Global.System.Data.DataColumn("nota_serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnota_serie)
            Me.columnnota_numero = New Global.System.Data.DataColumn("nota_numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnota_numero)
            Me.columnnota_monto = New Global.System.Data.DataColumn("nota_monto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnota_monto)
            Me.columnnota_observaciones = New Global.System.Data.DataColumn("nota_observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnota_observaciones)
            Me.columnno_factura = New Global.System.Data.DataColumn("no_factura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnno_factura)
            Me.columnserie_factura = New Global.System.Data.DataColumn("serie_factura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnserie_factura)
            Me.columnempresa_id = New Global.System.Data.DataColumn("empresa_id", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnempresa_id)
            Me.columnempresa_dsc = New Global.System.Data.DataColumn("empresa_dsc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnempresa_dsc)
            Me.columnFel_Documento = New Global.System.Data.DataColumn("Fel_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFel_Documento)
            Me.columnFel_Message = New Global.System.Data.DataColumn("Fel_Message", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFel_Message)
            Me.columnFel_Serie = New Global.System.Data.DataColumn("Fel_Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFel_Serie)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnota_id}, true))
            Me.columnnota_id.AllowDBNull = false
            Me.columnnota_id.Unique = true
            Me.columnnota_fecha.AllowDBNull = false
            Me.columnnota_serie.AllowDBNull = false
            Me.columnnota_serie.MaxLength = 50
            Me.columnnota_numero.AllowDBNull = false
            Me.columnnota_monto.AllowDBNull = false
            Me.columnnota_observaciones.MaxLength = 250
            Me.columnno_factura.AllowDBNull = false
            Me.columnserie_factura.AllowDBNull = false
            Me.columnserie_factura.MaxLength = 50
            Me.columnempresa_id.AllowDBNull = false
            Me.columnempresa_dsc.AllowDBNull = false
            Me.columnempresa_dsc.MaxLength = 75
            Me.columnFel_Documento.MaxLength = 2147483647
            Me.columnFel_Message.MaxLength = 2147483647
            Me.columnFel_Serie.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVw_Consulta_Notas_CreditoRow() As Vw_Consulta_Notas_CreditoRow
            Return CType(Me.NewRow,Vw_Consulta_Notas_CreditoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Vw_Consulta_Notas_CreditoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Vw_Consulta_Notas_CreditoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Vw_Consulta_Notas_CreditoRowChangedEvent) Is Nothing) Then
                RaiseEvent Vw_Consulta_Notas_CreditoRowChanged(Me, New Vw_Consulta_Notas_CreditoRowChangeEvent(CType(e.Row,Vw_Consulta_Notas_CreditoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Vw_Consulta_Notas_CreditoRowChangingEvent) Is Nothing) Then
                RaiseEvent Vw_Consulta_Notas_CreditoRowChanging(Me, New Vw_Consulta_Notas_CreditoRowChangeEvent(CType(e.Row,Vw_Consulta_Notas_CreditoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Vw_Consulta_Notas_CreditoRowDeletedEvent) Is Nothing) Then
                RaiseEvent Vw_Consulta_Notas_CreditoRowDeleted(Me, New Vw_Consulta_Notas_CreditoRowChangeEvent(CType(e.Row,Vw_Consulta_Notas_CreditoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Vw_Consulta_Notas_CreditoRowDeletingEvent) Is Nothing) Then
                RaiseEvent Vw_Consulta_Notas_CreditoRowDeleting(Me, New Vw_Consulta_Notas_CreditoRowChangeEvent(CType(e.Row,Vw_Consulta_Notas_CreditoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVw_Consulta_Notas_CreditoRow(ByVal row As Vw_Consulta_Notas_CreditoRow)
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
            attribute2.FixedValue = "Vw_Consulta_Notas_CreditoDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Vw_Consulta_Facturas_RecibosRow
        Inherits Global.System.Data.DataRow
        
        Private tableVw_Consulta_Facturas_Recibos As Vw_Consulta_Facturas_RecibosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVw_Consulta_Facturas_Recibos = CType(Me.Table,Vw_Consulta_Facturas_RecibosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property transaccion_id() As Decimal
            Get
                Return CType(Me(Me.tableVw_Consulta_Facturas_Recibos.transaccion_idColumn),Decimal)
            End Get
            Set
                Me(Me.tableVw_Consulta_Facturas_Recibos.transaccion_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fecha() As Date
            Get
                Return CType(Me(Me.tableVw_Consulta_Facturas_Recibos.fechaColumn),Date)
            End Get
            Set
                Me(Me.tableVw_Consulta_Facturas_Recibos.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property familia_id() As Integer
            Get
                Return CType(Me(Me.tableVw_Consulta_Facturas_Recibos.familia_idColumn),Integer)
            End Get
            Set
                Me(Me.tableVw_Consulta_Facturas_Recibos.familia_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property madre_nombres() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Facturas_Recibos.madre_nombresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'madre_nombres' in table 'Vw_Consulta_Facturas_Recibos' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Facturas_Recibos.madre_nombresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property padre_nombres() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Facturas_Recibos.padre_nombresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'padre_nombres' in table 'Vw_Consulta_Facturas_Recibos' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Facturas_Recibos.padre_nombresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property no_documento() As Decimal
            Get
                Return CType(Me(Me.tableVw_Consulta_Facturas_Recibos.no_documentoColumn),Decimal)
            End Get
            Set
                Me(Me.tableVw_Consulta_Facturas_Recibos.no_documentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property documento_valido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Facturas_Recibos.documento_validoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'documento_valido' in table 'Vw_Consulta_Facturas_Recibos' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Facturas_Recibos.documento_validoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property documento_nombre() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Facturas_Recibos.documento_nombreColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Facturas_Recibos.documento_nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property documento_nit() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Facturas_Recibos.documento_nitColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Facturas_Recibos.documento_nitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property estatus_id() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Facturas_Recibos.estatus_idColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Facturas_Recibos.estatus_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property estatus_dsc() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Facturas_Recibos.estatus_dscColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Facturas_Recibos.estatus_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property usuario_id() As Integer
            Get
                Return CType(Me(Me.tableVw_Consulta_Facturas_Recibos.usuario_idColumn),Integer)
            End Get
            Set
                Me(Me.tableVw_Consulta_Facturas_Recibos.usuario_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property usuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Facturas_Recibos.usuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'usuario' in table 'Vw_Consulta_Facturas_Recibos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Facturas_Recibos.usuarioColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
