Partial Public Class consultasDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Vw_Consulta_Cuenta_Por_CobrarDataTable
        Inherits Global.System.Data.TypedTableBase(Of Vw_Consulta_Cuenta_Por_CobrarRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property documento_pagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndocumento_pago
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
        Public ReadOnly Property Recibo_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecibo_Factura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property serieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnserie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CajeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCajero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cajero1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCajero1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tipo_Doc_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Doc_Pago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property transaccion_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransaccion_id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Vw_Consulta_Cuenta_Por_CobrarRow
            Get
                Return CType(Me.Rows(index),Vw_Consulta_Cuenta_Por_CobrarRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Consulta_Cuenta_Por_CobrarRowChanging As Vw_Consulta_Cuenta_Por_CobrarRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Consulta_Cuenta_Por_CobrarRowChanged As Vw_Consulta_Cuenta_Por_CobrarRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Consulta_Cuenta_Por_CobrarRowDeleting As Vw_Consulta_Cuenta_Por_CobrarRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Consulta_Cuenta_Por_CobrarRowDeleted As Vw_Consulta_Cuenta_Por_CobrarRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVw_Consulta_Cuenta_Por_CobrarRow(ByVal row As Vw_Consulta_Cuenta_Por_CobrarRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVw_Consulta_Cuenta_Por_CobrarRow( _
                    ByVal cuenta_por_cobrar_id As Decimal,  _
                    ByVal inscripcion_id As Decimal,  _
                    ByVal alumno_id As Integer,  _
                    ByVal cod_alumno As String,  _
                    ByVal Alumno_Nombre As String,  _
                    ByVal grupo_id As Integer,  _
                    ByVal grupo_dsc As String,  _
                    ByVal ciclo_dsc As String,  _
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
                    ByVal ciclo_id As Short,  _
                    ByVal fecha_pago As Date,  _
                    ByVal documento_pago As String,  _
                    ByVal numero_documento As String,  _
                    ByVal Recibo_Factura As Decimal,  _
                    ByVal serie As String,  _
                    ByVal Cajero As Integer,  _
                    ByVal Cajero1 As String,  _
                    ByVal Tipo_Doc_Pago As String,  _
                    ByVal transaccion_id As Decimal) As Vw_Consulta_Cuenta_Por_CobrarRow
            Dim rowVw_Consulta_Cuenta_Por_CobrarRow As Vw_Consulta_Cuenta_Por_CobrarRow = CType(Me.NewRow,Vw_Consulta_Cuenta_Por_CobrarRow)
            Dim columnValuesArray() As Object = New Object() {cuenta_por_cobrar_id, inscripcion_id, alumno_id, cod_alumno, Alumno_Nombre, grupo_id, grupo_dsc, ciclo_dsc, concepto_dsc, concepto_caja, monto, fecha_inicio, fecha_vencimiento, familia_id, cod_fam, estatus_id, estatus_dsc, observaciones, usuario, concepto_id, ciclo_id, fecha_pago, documento_pago, numero_documento, Recibo_Factura, serie, Cajero, Cajero1, Tipo_Doc_Pago, transaccion_id}
            rowVw_Consulta_Cuenta_Por_CobrarRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVw_Consulta_Cuenta_Por_CobrarRow)
            Return rowVw_Consulta_Cuenta_Por_CobrarRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Vw_Consulta_Cuenta_Por_CobrarDataTable = CType(MyBase.Clone,Vw_Consulta_Cuenta_Por_CobrarDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Vw_Consulta_Cuenta_Por_CobrarDataTable()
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
            Me.columnciclo_id = MyBase.Columns("ciclo_id")
            Me.columnfecha_pago = MyBase.Columns("fecha_pago")
            Me.columndocumento_pago = MyBase.Columns("documento_pago")
            Me.columnnumero_documento = MyBase.Columns("numero_documento")
            Me.columnRecibo_Factura = MyBase.Columns("Recibo_Factura")
            Me.columnserie = MyBase.Columns("serie")
            Me.columnCajero = MyBase.Columns("Cajero")
            Me.columnCajero1 = MyBase.Columns("Cajero1")
            Me.columnTipo_Doc_Pago = MyBase.Columns("Tipo_Doc_Pago")
            Me.columntransaccion_id = MyBase.Columns("transaccion_id")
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
            Me.columnciclo_id = New Global.System.Data.DataColumn("ciclo_id", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnciclo_id)
            Me.columnfecha_pago = New Global.System.Data.DataColumn("fecha_pago", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_pago)
            Me.columndocumento_pago = New Global.System.Data.DataColumn("documento_pago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocumento_pago)
            Me.columnnumero_documento = New Global.System.Data.DataColumn("numero_documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumero_documento)
            Me.columnRecibo_Factura = New Global.System.Data.DataColumn("Recibo_Factura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecibo_Factura)
            Me.columnserie = New Global.System.Data.DataColumn("serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnserie)
            Me.columnCajero = New Global.System.Data.DataColumn("Cajero", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCajero)
            Me.columnCajero1 = New Global.System.Data.DataColumn("Cajero1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCajero1)
            Me.columnTipo_Doc_Pago = New Global.System.Data.DataColumn("Tipo_Doc_Pago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Doc_Pago)
            Me.columntransaccion_id = New Global.System.Data.DataColumn("transaccion_id", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransaccion_id)
            Me.columncuenta_por_cobrar_id.AllowDBNull = false
            Me.columninscripcion_id.AllowDBNull = false
            Me.columnalumno_id.AllowDBNull = false
            Me.columncod_alumno.MaxLength = 50
            Me.columnAlumno_Nombre.ReadOnly = true
            Me.columnAlumno_Nombre.MaxLength = 151
            Me.columngrupo_id.AllowDBNull = false
            Me.columngrupo_dsc.AllowDBNull = false
            Me.columngrupo_dsc.MaxLength = 150
            Me.columnciclo_dsc.MaxLength = 25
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
            Me.columnciclo_id.AllowDBNull = false
            Me.columndocumento_pago.MaxLength = 50
            Me.columnnumero_documento.MaxLength = 50
            Me.columnserie.MaxLength = 50
            Me.columnCajero.AllowDBNull = false
            Me.columnCajero1.Caption = "Cajero"
            Me.columnCajero1.MaxLength = 50
            Me.columnTipo_Doc_Pago.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVw_Consulta_Cuenta_Por_CobrarRow() As Vw_Consulta_Cuenta_Por_CobrarRow
            Return CType(Me.NewRow,Vw_Consulta_Cuenta_Por_CobrarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Vw_Consulta_Cuenta_Por_CobrarRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Vw_Consulta_Cuenta_Por_CobrarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Vw_Consulta_Cuenta_Por_CobrarRowChanged(Me, New Vw_Consulta_Cuenta_Por_CobrarRowChangeEvent(CType(e.Row,Vw_Consulta_Cuenta_Por_CobrarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Vw_Consulta_Cuenta_Por_CobrarRowChanging(Me, New Vw_Consulta_Cuenta_Por_CobrarRowChangeEvent(CType(e.Row,Vw_Consulta_Cuenta_Por_CobrarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Vw_Consulta_Cuenta_Por_CobrarRowDeleted(Me, New Vw_Consulta_Cuenta_Por_CobrarRowChangeEvent(CType(e.Row,Vw_Consulta_Cuenta_Por_CobrarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Vw_Consulta_Cuenta_Por_CobrarRowDeleting(Me, New Vw_Consulta_Cuenta_Por_CobrarRowChangeEvent(CType(e.Row,Vw_Consulta_Cuenta_Por_CobrarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVw_Consulta_Cuenta_Por_CobrarRow(ByVal row As Vw_Consulta_Cuenta_Por_CobrarRow)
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
            attribute2.FixedValue = "Vw_Consulta_Cuenta_Por_CobrarDataTable"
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
    Partial Public Class Vw_Consulta_Cambios_GrupoDataTable
        Inherits Global.System.Data.TypedTableBase(Of Vw_Consulta_Cambios_GrupoRow)
        
        Private columncambio_id As Global.System.Data.DataColumn
        
        Private columninscripcion_anterior_id As Global.System.Data.DataColumn
        
        Private columnGrupo_Anterior As Global.System.Data.DataColumn
        
        Private columngrupo_nuevo_id As Global.System.Data.DataColumn
        
        Private columnGrupo_Nuevo As Global.System.Data.DataColumn
        
        Private columnseccion As Global.System.Data.DataColumn
        
        Private columncod_alumno As Global.System.Data.DataColumn
        
        Private columnalumno_id As Global.System.Data.DataColumn
        
        Private columnnombre_alumno As Global.System.Data.DataColumn
        
    End Class
    
End Class
