'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("controlAlumnosDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class controlAlumnosDS
    Inherits Global.System.Data.DataSet
    
    Private tableAlumnos As AlumnosDataTable
    
    Private tableAlumnos_Enfermedades As Alumnos_EnfermedadesDataTable
    
    Private tableAlumnos_Inscripciones As Alumnos_InscripcionesDataTable
    
    Private tableAlumnos_Inscripciones_Cambios As Alumnos_Inscripciones_CambiosDataTable
    
    Private tableAlumnos_Medicamentos As Alumnos_MedicamentosDataTable
    
    Private tableAlumnos_Plan_Pagos As Alumnos_Plan_PagosDataTable
    
    Private tableAlumnos_Retiros_Bajas As Alumnos_Retiros_BajasDataTable
    
    Private tableFamilias As FamiliasDataTable
    
    Private tableVw_Consulta_Familias_Correos As Vw_Consulta_Familias_CorreosDataTable
    
    Private tableVw_Consulta_Alumnos_Admisiones As Vw_Consulta_Alumnos_AdmisionesDataTable
    
    Private tableAlumnos_Admisiones As Alumnos_AdmisionesDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Alumnos")) Is Nothing) Then
                MyBase.Tables.Add(New AlumnosDataTable(ds.Tables("Alumnos")))
            End If
            If (Not (ds.Tables("Alumnos_Enfermedades")) Is Nothing) Then
                MyBase.Tables.Add(New Alumnos_EnfermedadesDataTable(ds.Tables("Alumnos_Enfermedades")))
            End If
            If (Not (ds.Tables("Alumnos_Inscripciones")) Is Nothing) Then
                MyBase.Tables.Add(New Alumnos_InscripcionesDataTable(ds.Tables("Alumnos_Inscripciones")))
            End If
            If (Not (ds.Tables("Alumnos_Inscripciones_Cambios")) Is Nothing) Then
                MyBase.Tables.Add(New Alumnos_Inscripciones_CambiosDataTable(ds.Tables("Alumnos_Inscripciones_Cambios")))
            End If
            If (Not (ds.Tables("Alumnos_Medicamentos")) Is Nothing) Then
                MyBase.Tables.Add(New Alumnos_MedicamentosDataTable(ds.Tables("Alumnos_Medicamentos")))
            End If
            If (Not (ds.Tables("Alumnos_Plan_Pagos")) Is Nothing) Then
                MyBase.Tables.Add(New Alumnos_Plan_PagosDataTable(ds.Tables("Alumnos_Plan_Pagos")))
            End If
            If (Not (ds.Tables("Alumnos_Retiros_Bajas")) Is Nothing) Then
                MyBase.Tables.Add(New Alumnos_Retiros_BajasDataTable(ds.Tables("Alumnos_Retiros_Bajas")))
            End If
            If (Not (ds.Tables("Familias")) Is Nothing) Then
                MyBase.Tables.Add(New FamiliasDataTable(ds.Tables("Familias")))
            End If
            If (Not (ds.Tables("Vw_Consulta_Familias_Correos")) Is Nothing) Then
                MyBase.Tables.Add(New Vw_Consulta_Familias_CorreosDataTable(ds.Tables("Vw_Consulta_Familias_Correos")))
            End If
            If (Not (ds.Tables("Vw_Consulta_Alumnos_Admisiones")) Is Nothing) Then
                MyBase.Tables.Add(New Vw_Consulta_Alumnos_AdmisionesDataTable(ds.Tables("Vw_Consulta_Alumnos_Admisiones")))
            End If
            If (Not (ds.Tables("Alumnos_Admisiones")) Is Nothing) Then
                MyBase.Tables.Add(New Alumnos_AdmisionesDataTable(ds.Tables("Alumnos_Admisiones")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Alumnos() As AlumnosDataTable
        Get
            Return Me.tableAlumnos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Alumnos_Enfermedades() As Alumnos_EnfermedadesDataTable
        Get
            Return Me.tableAlumnos_Enfermedades
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Alumnos_Inscripciones() As Alumnos_InscripcionesDataTable
        Get
            Return Me.tableAlumnos_Inscripciones
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Alumnos_Inscripciones_Cambios() As Alumnos_Inscripciones_CambiosDataTable
        Get
            Return Me.tableAlumnos_Inscripciones_Cambios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Alumnos_Medicamentos() As Alumnos_MedicamentosDataTable
        Get
            Return Me.tableAlumnos_Medicamentos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Alumnos_Plan_Pagos() As Alumnos_Plan_PagosDataTable
        Get
            Return Me.tableAlumnos_Plan_Pagos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Alumnos_Retiros_Bajas() As Alumnos_Retiros_BajasDataTable
        Get
            Return Me.tableAlumnos_Retiros_Bajas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Familias() As FamiliasDataTable
        Get
            Return Me.tableFamilias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vw_Consulta_Familias_Correos() As Vw_Consulta_Familias_CorreosDataTable
        Get
            Return Me.tableVw_Consulta_Familias_Correos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vw_Consulta_Alumnos_Admisiones() As Vw_Consulta_Alumnos_AdmisionesDataTable
        Get
            Return Me.tableVw_Consulta_Alumnos_Admisiones
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Alumnos_Admisiones() As Alumnos_AdmisionesDataTable
        Get
            Return Me.tableAlumnos_Admisiones
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As controlAlumnosDS = CType(MyBase.Clone,controlAlumnosDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Alumnos")) Is Nothing) Then
                MyBase.Tables.Add(New AlumnosDataTable(ds.Tables("Alumnos")))
            End If
            If (Not (ds.Tables("Alumnos_Enfermedades")) Is Nothing) Then
                MyBase.Tables.Add(New Alumnos_EnfermedadesDataTable(ds.Tables("Alumnos_Enfermedades")))
            End If
            If (Not (ds.Tables("Alumnos_Inscripciones")) Is Nothing) Then
                MyBase.Tables.Add(New Alumnos_InscripcionesDataTable(ds.Tables("Alumnos_Inscripciones")))
            End If
            If (Not (ds.Tables("Alumnos_Inscripciones_Cambios")) Is Nothing) Then
                MyBase.Tables.Add(New Alumnos_Inscripciones_CambiosDataTable(ds.Tables("Alumnos_Inscripciones_Cambios")))
            End If
            If (Not (ds.Tables("Alumnos_Medicamentos")) Is Nothing) Then
                MyBase.Tables.Add(New Alumnos_MedicamentosDataTable(ds.Tables("Alumnos_Medicamentos")))
            End If
            If (Not (ds.Tables("Alumnos_Plan_Pagos")) Is Nothing) Then
                MyBase.Tables.Add(New Alumnos_Plan_PagosDataTable(ds.Tables("Alumnos_Plan_Pagos")))
            End If
            If (Not (ds.Tables("Alumnos_Retiros_Bajas")) Is Nothing) Then
                MyBase.Tables.Add(New Alumnos_Retiros_BajasDataTable(ds.Tables("Alumnos_Retiros_Bajas")))
            End If
            If (Not (ds.Tables("Familias")) Is Nothing) Then
                MyBase.Tables.Add(New FamiliasDataTable(ds.Tables("Familias")))
            End If
            If (Not (ds.Tables("Vw_Consulta_Familias_Correos")) Is Nothing) Then
                MyBase.Tables.Add(New Vw_Consulta_Familias_CorreosDataTable(ds.Tables("Vw_Consulta_Familias_Correos")))
            End If
            If (Not (ds.Tables("Vw_Consulta_Alumnos_Admisiones")) Is Nothing) Then
                MyBase.Tables.Add(New Vw_Consulta_Alumnos_AdmisionesDataTable(ds.Tables("Vw_Consulta_Alumnos_Admisiones")))
            End If
            If (Not (ds.Tables("Alumnos_Admisiones")) Is Nothing) Then
                MyBase.Tables.Add(New Alumnos_AdmisionesDataTable(ds.Tables("Alumnos_Admisiones")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAlumnos = CType(MyBase.Tables("Alumnos"),AlumnosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlumnos) Is Nothing) Then
                Me.tableAlumnos.InitVars
            End If
        End If
        Me.tableAlumnos_Enfermedades = CType(MyBase.Tables("Alumnos_Enfermedades"),Alumnos_EnfermedadesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlumnos_Enfermedades) Is Nothing) Then
                Me.tableAlumnos_Enfermedades.InitVars
            End If
        End If
        Me.tableAlumnos_Inscripciones = CType(MyBase.Tables("Alumnos_Inscripciones"),Alumnos_InscripcionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlumnos_Inscripciones) Is Nothing) Then
                Me.tableAlumnos_Inscripciones.InitVars
            End If
        End If
        Me.tableAlumnos_Inscripciones_Cambios = CType(MyBase.Tables("Alumnos_Inscripciones_Cambios"),Alumnos_Inscripciones_CambiosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlumnos_Inscripciones_Cambios) Is Nothing) Then
                Me.tableAlumnos_Inscripciones_Cambios.InitVars
            End If
        End If
        Me.tableAlumnos_Medicamentos = CType(MyBase.Tables("Alumnos_Medicamentos"),Alumnos_MedicamentosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlumnos_Medicamentos) Is Nothing) Then
                Me.tableAlumnos_Medicamentos.InitVars
            End If
        End If
        Me.tableAlumnos_Plan_Pagos = CType(MyBase.Tables("Alumnos_Plan_Pagos"),Alumnos_Plan_PagosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlumnos_Plan_Pagos) Is Nothing) Then
                Me.tableAlumnos_Plan_Pagos.InitVars
            End If
        End If
        Me.tableAlumnos_Retiros_Bajas = CType(MyBase.Tables("Alumnos_Retiros_Bajas"),Alumnos_Retiros_BajasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlumnos_Retiros_Bajas) Is Nothing) Then
                Me.tableAlumnos_Retiros_Bajas.InitVars
            End If
        End If
        Me.tableFamilias = CType(MyBase.Tables("Familias"),FamiliasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFamilias) Is Nothing) Then
                Me.tableFamilias.InitVars
            End If
        End If
        Me.tableVw_Consulta_Familias_Correos = CType(MyBase.Tables("Vw_Consulta_Familias_Correos"),Vw_Consulta_Familias_CorreosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVw_Consulta_Familias_Correos) Is Nothing) Then
                Me.tableVw_Consulta_Familias_Correos.InitVars
            End If
        End If
        Me.tableVw_Consulta_Alumnos_Admisiones = CType(MyBase.Tables("Vw_Consulta_Alumnos_Admisiones"),Vw_Consulta_Alumnos_AdmisionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVw_Consulta_Alumnos_Admisiones) Is Nothing) Then
                Me.tableVw_Consulta_Alumnos_Admisiones.InitVars
            End If
        End If
        Me.tableAlumnos_Admisiones = CType(MyBase.Tables("Alumnos_Admisiones"),Alumnos_AdmisionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlumnos_Admisiones) Is Nothing) Then
                Me.tableAlumnos_Admisiones.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "controlAlumnosDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/controlAlumnosDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAlumnos = New AlumnosDataTable()
        MyBase.Tables.Add(Me.tableAlumnos)
        Me.tableAlumnos_Enfermedades = New Alumnos_EnfermedadesDataTable()
        MyBase.Tables.Add(Me.tableAlumnos_Enfermedades)
        Me.tableAlumnos_Inscripciones = New Alumnos_InscripcionesDataTable()
        MyBase.Tables.Add(Me.tableAlumnos_Inscripciones)
        Me.tableAlumnos_Inscripciones_Cambios = New Alumnos_Inscripciones_CambiosDataTable()
        MyBase.Tables.Add(Me.tableAlumnos_Inscripciones_Cambios)
        Me.tableAlumnos_Medicamentos = New Alumnos_MedicamentosDataTable()
        MyBase.Tables.Add(Me.tableAlumnos_Medicamentos)
        Me.tableAlumnos_Plan_Pagos = New Alumnos_Plan_PagosDataTable()
        MyBase.Tables.Add(Me.tableAlumnos_Plan_Pagos)
        Me.tableAlumnos_Retiros_Bajas = New Alumnos_Retiros_BajasDataTable()
        MyBase.Tables.Add(Me.tableAlumnos_Retiros_Bajas)
        Me.tableFamilias = New FamiliasDataTable()
        MyBase.Tables.Add(Me.tableFamilias)
        Me.tableVw_Consulta_Familias_Correos = New Vw_Consulta_Familias_CorreosDataTable()
        MyBase.Tables.Add(Me.tableVw_Consulta_Familias_Correos)
        Me.tableVw_Consulta_Alumnos_Admisiones = New Vw_Consulta_Alumnos_AdmisionesDataTable()
        MyBase.Tables.Add(Me.tableVw_Consulta_Alumnos_Admisiones)
        Me.tableAlumnos_Admisiones = New Alumnos_AdmisionesDataTable()
        MyBase.Tables.Add(Me.tableAlumnos_Admisiones)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAlumnos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAlumnos_Enfermedades() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAlumnos_Inscripciones() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAlumnos_Inscripciones_Cambios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAlumnos_Medicamentos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAlumnos_Plan_Pagos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAlumnos_Retiros_Bajas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFamilias() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVw_Consulta_Familias_Correos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVw_Consulta_Alumnos_Admisiones() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAlumnos_Admisiones() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
