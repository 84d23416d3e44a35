Partial Public Class configuracionGeneralDS
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Centros_Medicos")) Is Nothing) Then
                MyBase.Tables.Add(New Centros_MedicosDataTable(ds.Tables("Centros_Medicos")))
            End If
            If (Not (ds.Tables("Ciclos")) Is Nothing) Then
                MyBase.Tables.Add(New CiclosDataTable(ds.Tables("Ciclos")))
            End If
            If (Not (ds.Tables("Colegios")) Is Nothing) Then
                MyBase.Tables.Add(New ColegiosDataTable(ds.Tables("Colegios")))
            End If
            If (Not (ds.Tables("Conceptos")) Is Nothing) Then
                MyBase.Tables.Add(New ConceptosDataTable(ds.Tables("Conceptos")))
            End If
            If (Not (ds.Tables("Empresas")) Is Nothing) Then
                MyBase.Tables.Add(New EmpresasDataTable(ds.Tables("Empresas")))
            End If
            If (Not (ds.Tables("Empresas_Resoluciones")) Is Nothing) Then
                MyBase.Tables.Add(New Empresas_ResolucionesDataTable(ds.Tables("Empresas_Resoluciones")))
            End If
            If (Not (ds.Tables("Enfermedades")) Is Nothing) Then
                MyBase.Tables.Add(New EnfermedadesDataTable(ds.Tables("Enfermedades")))
            End If
            If (Not (ds.Tables("Estatus")) Is Nothing) Then
                MyBase.Tables.Add(New EstatusDataTable(ds.Tables("Estatus")))
            End If
            If (Not (ds.Tables("Grupos")) Is Nothing) Then
                MyBase.Tables.Add(New GruposDataTable(ds.Tables("Grupos")))
            End If
            If (Not (ds.Tables("Grupos_Materias")) Is Nothing) Then
                MyBase.Tables.Add(New Grupos_MateriasDataTable(ds.Tables("Grupos_Materias")))
            End If
            If (Not (ds.Tables("Grupos_Planes_Pago")) Is Nothing) Then
                MyBase.Tables.Add(New Grupos_Planes_PagoDataTable(ds.Tables("Grupos_Planes_Pago")))
            End If
            If (Not (ds.Tables("Idiomas")) Is Nothing) Then
                MyBase.Tables.Add(New IdiomasDataTable(ds.Tables("Idiomas")))
            End If
            If (Not (ds.Tables("Medicamentos")) Is Nothing) Then
                MyBase.Tables.Add(New MedicamentosDataTable(ds.Tables("Medicamentos")))
            End If
            If (Not (ds.Tables("Medios_Publicitarios")) Is Nothing) Then
                MyBase.Tables.Add(New Medios_PublicitariosDataTable(ds.Tables("Medios_Publicitarios")))
            End If
            If (Not (ds.Tables("Nacionalidades")) Is Nothing) Then
                MyBase.Tables.Add(New NacionalidadesDataTable(ds.Tables("Nacionalidades")))
            End If
            If (Not (ds.Tables("Profesiones")) Is Nothing) Then
                MyBase.Tables.Add(New ProfesionesDataTable(ds.Tables("Profesiones")))
            End If
            If (Not (ds.Tables("Regiones")) Is Nothing) Then
                MyBase.Tables.Add(New RegionesDataTable(ds.Tables("Regiones")))
            End If
            If (Not (ds.Tables("Religiones")) Is Nothing) Then
                MyBase.Tables.Add(New ReligionesDataTable(ds.Tables("Religiones")))
            End If
            If (Not (ds.Tables("Servicios_Emergencias")) Is Nothing) Then
                MyBase.Tables.Add(New Servicios_EmergenciasDataTable(ds.Tables("Servicios_Emergencias")))
            End If
            If (Not (ds.Tables("Tipo_Documentos")) Is Nothing) Then
                MyBase.Tables.Add(New Tipo_DocumentosDataTable(ds.Tables("Tipo_Documentos")))
            End If
            If (Not (ds.Tables("Tipo_Transporte")) Is Nothing) Then
                MyBase.Tables.Add(New Tipo_TransporteDataTable(ds.Tables("Tipo_Transporte")))
            End If
            If (Not (ds.Tables("Aspectos_Evaluacion")) Is Nothing) Then
                MyBase.Tables.Add(New Aspectos_EvaluacionDataTable(ds.Tables("Aspectos_Evaluacion")))
            End If
            If (Not (ds.Tables("Materias")) Is Nothing) Then
                MyBase.Tables.Add(New MateriasDataTable(ds.Tables("Materias")))
            End If
            If (Not (ds.Tables("Mensajes")) Is Nothing) Then
                MyBase.Tables.Add(New MensajesDataTable(ds.Tables("Mensajes")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCentros_Medicos = CType(MyBase.Tables("Centros_Medicos"), Centros_MedicosDataTable)
        If (initTable = True) Then
            If (Not (Me.tableCentros_Medicos) Is Nothing) Then
                Me.tableCentros_Medicos.InitVars()
            End If
        End If
        Me.tableCiclos = CType(MyBase.Tables("Ciclos"), CiclosDataTable)
        If (initTable = True) Then
            If (Not (Me.tableCiclos) Is Nothing) Then
                Me.tableCiclos.InitVars()
            End If
        End If
        Me.tableColegios = CType(MyBase.Tables("Colegios"), ColegiosDataTable)
        If (initTable = True) Then
            If (Not (Me.tableColegios) Is Nothing) Then
                Me.tableColegios.InitVars()
            End If
        End If
        Me.tableConceptos = CType(MyBase.Tables("Conceptos"), ConceptosDataTable)
        If (initTable = True) Then
            If (Not (Me.tableConceptos) Is Nothing) Then
                Me.tableConceptos.InitVars()
            End If
        End If
        Me.tableEmpresas = CType(MyBase.Tables("Empresas"), EmpresasDataTable)
        If (initTable = True) Then
            If (Not (Me.tableEmpresas) Is Nothing) Then
                Me.tableEmpresas.InitVars()
            End If
        End If
        Me.tableEmpresas_Resoluciones = CType(MyBase.Tables("Empresas_Resoluciones"), Empresas_ResolucionesDataTable)
        If (initTable = True) Then
            If (Not (Me.tableEmpresas_Resoluciones) Is Nothing) Then
                Me.tableEmpresas_Resoluciones.InitVars()
            End If
        End If
        Me.tableEnfermedades = CType(MyBase.Tables("Enfermedades"), EnfermedadesDataTable)
        If (initTable = True) Then
            If (Not (Me.tableEnfermedades) Is Nothing) Then
                Me.tableEnfermedades.InitVars()
            End If
        End If
        Me.tableEstatus = CType(MyBase.Tables("Estatus"), EstatusDataTable)
        If (initTable = True) Then
            If (Not (Me.tableEstatus) Is Nothing) Then
                Me.tableEstatus.InitVars()
            End If
        End If
        Me.tableGrupos = CType(MyBase.Tables("Grupos"), GruposDataTable)
        If (initTable = True) Then
            If (Not (Me.tableGrupos) Is Nothing) Then
                Me.tableGrupos.InitVars()
            End If
        End If
        Me.tableGrupos_Materias = CType(MyBase.Tables("Grupos_Materias"), Grupos_MateriasDataTable)
        If (initTable = True) Then
            If (Not (Me.tableGrupos_Materias) Is Nothing) Then
                Me.tableGrupos_Materias.InitVars()
            End If
        End If
        Me.tableGrupos_Planes_Pago = CType(MyBase.Tables("Grupos_Planes_Pago"), Grupos_Planes_PagoDataTable)
        If (initTable = True) Then
            If (Not (Me.tableGrupos_Planes_Pago) Is Nothing) Then
                Me.tableGrupos_Planes_Pago.InitVars()
            End If
        End If
        Me.tableIdiomas = CType(MyBase.Tables("Idiomas"), IdiomasDataTable)
        If (initTable = True) Then
            If (Not (Me.tableIdiomas) Is Nothing) Then
                Me.tableIdiomas.InitVars()
            End If
        End If
        Me.tableMedicamentos = CType(MyBase.Tables("Medicamentos"), MedicamentosDataTable)
        If (initTable = True) Then
            If (Not (Me.tableMedicamentos) Is Nothing) Then
                Me.tableMedicamentos.InitVars()
            End If
        End If
        Me.tableMedios_Publicitarios = CType(MyBase.Tables("Medios_Publicitarios"), Medios_PublicitariosDataTable)
        If (initTable = True) Then
            If (Not (Me.tableMedios_Publicitarios) Is Nothing) Then
                Me.tableMedios_Publicitarios.InitVars()
            End If
        End If
        Me.tableNacionalidades = CType(MyBase.Tables("Nacionalidades"), NacionalidadesDataTable)
        If (initTable = True) Then
            If (Not (Me.tableNacionalidades) Is Nothing) Then
                Me.tableNacionalidades.InitVars()
            End If
        End If
        Me.tableProfesiones = CType(MyBase.Tables("Profesiones"), ProfesionesDataTable)
        If (initTable = True) Then
            If (Not (Me.tableProfesiones) Is Nothing) Then
                Me.tableProfesiones.InitVars()
            End If
        End If
        Me.tableRegiones = CType(MyBase.Tables("Regiones"), RegionesDataTable)
        If (initTable = True) Then
            If (Not (Me.tableRegiones) Is Nothing) Then
                Me.tableRegiones.InitVars()
            End If
        End If
        Me.tableReligiones = CType(MyBase.Tables("Religiones"), ReligionesDataTable)
        If (initTable = True) Then
            If (Not (Me.tableReligiones) Is Nothing) Then
                Me.tableReligiones.InitVars()
            End If
        End If
        Me.tableServicios_Emergencias = CType(MyBase.Tables("Servicios_Emergencias"), Servicios_EmergenciasDataTable)
        If (initTable = True) Then
            If (Not (Me.tableServicios_Emergencias) Is Nothing) Then
                Me.tableServicios_Emergencias.InitVars()
            End If
        End If
        Me.tableTipo_Documentos = CType(MyBase.Tables("Tipo_Documentos"), Tipo_DocumentosDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTipo_Documentos) Is Nothing) Then
                Me.tableTipo_Documentos.InitVars()
            End If
        End If
        Me.tableTipo_Transporte = CType(MyBase.Tables("Tipo_Transporte"), Tipo_TransporteDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTipo_Transporte) Is Nothing) Then
                Me.tableTipo_Transporte.InitVars()
            End If
        End If
        Me.tableAspectos_Evaluacion = CType(MyBase.Tables("Aspectos_Evaluacion"), Aspectos_EvaluacionDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAspectos_Evaluacion) Is Nothing) Then
                Me.tableAspectos_Evaluacion.InitVars()
            End If
        End If
        Me.tableMaterias = CType(MyBase.Tables("Materias"), MateriasDataTable)
        If (initTable = True) Then
            If (Not (Me.tableMaterias) Is Nothing) Then
                Me.tableMaterias.InitVars()
            End If
        End If
        Me.tableMensajes = CType(MyBase.Tables("Mensajes"), MensajesDataTable)
        If (initTable = True) Then
            If (Not (Me.tableMensajes) Is Nothing) Then
                Me.tableMensajes.InitVars()
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "configuracionGeneralDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/configuracionGeneralDS.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCentros_Medicos = New Centros_MedicosDataTable
        MyBase.Tables.Add(Me.tableCentros_Medicos)
        Me.tableCiclos = New CiclosDataTable
        MyBase.Tables.Add(Me.tableCiclos)
        Me.tableColegios = New ColegiosDataTable
        MyBase.Tables.Add(Me.tableColegios)
        Me.tableConceptos = New ConceptosDataTable
        MyBase.Tables.Add(Me.tableConceptos)
        Me.tableEmpresas = New EmpresasDataTable
        MyBase.Tables.Add(Me.tableEmpresas)
        Me.tableEmpresas_Resoluciones = New Empresas_ResolucionesDataTable
        MyBase.Tables.Add(Me.tableEmpresas_Resoluciones)
        Me.tableEnfermedades = New EnfermedadesDataTable
        MyBase.Tables.Add(Me.tableEnfermedades)
        Me.tableEstatus = New EstatusDataTable
        MyBase.Tables.Add(Me.tableEstatus)
        Me.tableGrupos = New GruposDataTable
        MyBase.Tables.Add(Me.tableGrupos)
        Me.tableGrupos_Materias = New Grupos_MateriasDataTable
        MyBase.Tables.Add(Me.tableGrupos_Materias)
        Me.tableGrupos_Planes_Pago = New Grupos_Planes_PagoDataTable
        MyBase.Tables.Add(Me.tableGrupos_Planes_Pago)
        Me.tableIdiomas = New IdiomasDataTable
        MyBase.Tables.Add(Me.tableIdiomas)
        Me.tableMedicamentos = New MedicamentosDataTable
        MyBase.Tables.Add(Me.tableMedicamentos)
        Me.tableMedios_Publicitarios = New Medios_PublicitariosDataTable
        MyBase.Tables.Add(Me.tableMedios_Publicitarios)
        Me.tableNacionalidades = New NacionalidadesDataTable
        MyBase.Tables.Add(Me.tableNacionalidades)
        Me.tableProfesiones = New ProfesionesDataTable
        MyBase.Tables.Add(Me.tableProfesiones)
        Me.tableRegiones = New RegionesDataTable
        MyBase.Tables.Add(Me.tableRegiones)
        Me.tableReligiones = New ReligionesDataTable
        MyBase.Tables.Add(Me.tableReligiones)
        Me.tableServicios_Emergencias = New Servicios_EmergenciasDataTable
        MyBase.Tables.Add(Me.tableServicios_Emergencias)
        Me.tableTipo_Documentos = New Tipo_DocumentosDataTable
        MyBase.Tables.Add(Me.tableTipo_Documentos)
        Me.tableTipo_Transporte = New Tipo_TransporteDataTable
        MyBase.Tables.Add(Me.tableTipo_Transporte)
        Me.tableAspectos_Evaluacion = New Aspectos_EvaluacionDataTable
        MyBase.Tables.Add(Me.tableAspectos_Evaluacion)
        Me.tableMaterias = New MateriasDataTable
        MyBase.Tables.Add(Me.tableMaterias)
        Me.tableMensajes = New MensajesDataTable
        MyBase.Tables.Add(Me.tableMensajes)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCentros_Medicos() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCiclos() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeColegios() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeConceptos() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEmpresas() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEmpresas_Resoluciones() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEnfermedades() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEstatus() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGrupos() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGrupos_Materias() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGrupos_Planes_Pago() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeIdiomas() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMedicamentos() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMedios_Publicitarios() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeNacionalidades() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProfesiones() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRegiones() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeReligiones() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeServicios_Emergencias() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTipo_Documentos() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTipo_Transporte() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAspectos_Evaluacion() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMaterias() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMensajes() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As configuracionGeneralDS = New configuracionGeneralDS
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Centros_MedicosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Centros_MedicosRow)
        
        Private columncentro_medico_id As Global.System.Data.DataColumn
        
        Private columncentro_medico_dsc As Global.System.Data.DataColumn
        
        Private columnpredeterminado As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Centros_Medicos"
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
        Public ReadOnly Property centro_medico_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncentro_medico_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property centro_medico_dscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncentro_medico_dsc
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Centros_MedicosRowChanging As Centros_MedicosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Centros_MedicosRowChanged As Centros_MedicosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Centros_MedicosRowDeleting As Centros_MedicosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Centros_MedicosRowDeleted As Centros_MedicosRowChangeEventHandler
        
    End Class
    
End Class
