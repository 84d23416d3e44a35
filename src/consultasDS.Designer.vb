'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("consultasDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class consultasDS
    Inherits Global.System.Data.DataSet
    
    Private tableVw_Consulta_Alumnos As Vw_Consulta_AlumnosDataTable
    
    Private tableVw_Consulta_Familias As Vw_Consulta_FamiliasDataTable
    
    Private tableVw_Consulta_Inscripciones As Vw_Consulta_InscripcionesDataTable
    
    Private tableVw_Consulta_Grupos As Vw_Consulta_GruposDataTable
    
    Private tableVw_Consulta_Cuenta_Por_Cobrar As Vw_Consulta_Cuenta_Por_CobrarDataTable
    
    Private tableVw_Consulta_Cambios_Grupo As Vw_Consulta_Cambios_GrupoDataTable
    
    Private tableVw_Consulta_Grupos_Materias As Vw_Consulta_Grupos_MateriasDataTable
    
    Private tableVw_Consulta_Usuarios As Vw_Consulta_UsuariosDataTable
    
    Private tableVw_Consulta_Grupos_Materias_Secciones As Vw_Consulta_Grupos_Materias_SeccionesDataTable
    
    Private tableVw_Consulta_Grupos_Materias_Maestros As Vw_Consulta_Grupos_Materias_MaestrosDataTable
    
    Private tableVw_Consulta_Grupos_Materias_Aspectos As Vw_Consulta_Grupos_Materias_AspectosDataTable
    
    Private tableVw_Consulta_Grupos_Materias_Aspectos_Maestros As Vw_Consulta_Grupos_Materias_Aspectos_MaestrosDataTable
    
    Private tableVw_Consulta_Alumnos_Inscripciones As Vw_Consulta_Alumnos_InscripcionesDataTable
    
    Private tableVw_Consulta_Alumnos_Notas_Aspecto As Vw_Consulta_Alumnos_Notas_AspectoDataTable
    
    Private tableVw_Consulta_Alumnos_Notas_Materia As Vw_Consulta_Alumnos_Notas_MateriaDataTable
    
    Private tableVw_Grupos_Notas_Avance As Vw_Grupos_Notas_AvanceDataTable
    
    Private tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion As Vw_Consulta_Grupos_Materias_Aspectos_Maestros_CoordinacionDataTable
    
    Private tableVw_Consulta_Grupos_Planes_Pago As Vw_Consulta_Grupos_Planes_PagoDataTable
    
    Private tableVw_Consulta_Alumnos_Distinct As Vw_Consulta_Alumnos_DistinctDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Vw_Consulta_Alumnos")) Is Nothing) Then
                MyBase.Tables.Add(New Vw_Consulta_AlumnosDataTable(ds.Tables("Vw_Consulta_Alumnos")))
            End If
            If (Not (ds.Tables("Vw_Consulta_Familias")) Is Nothing) Then
                MyBase.Tables.Add(New Vw_Consulta_FamiliasDataTable(ds.Tables("Vw_Consulta_Familias")))
            End If
            If (Not (ds.Tables("Vw_Consulta_Inscripciones")) Is Nothing) Then
                MyBase.Tables.Add(New Vw_Consulta_InscripcionesDataTable(ds.Tables("Vw_Consulta_Inscripciones")))
            End If
            If (Not (ds.Tables("Vw_Consulta_Grupos")) Is Nothing) Then
                MyBase.Tables.Add(New Vw_Consulta_GruposDataTable(ds.Tables("Vw_Consulta_Grupos")))
            End If
            If (Not (ds.Tables("Vw_Consulta_Cuenta_Por_Cobrar")) Is Nothing) Then
                MyBase.Tables.Add(New Vw_Consulta_Cuenta_Por_CobrarDataTable(ds.Tables("Vw_Consulta_Cuenta_Por_Cobrar")))
            End If
            If (Not (ds.Tables("Vw_Consulta_Cambios_Grupo")) Is Nothing) Then
                MyBase.Tables.Add(New Vw_Consulta_Cambios_GrupoDataTable(ds.Tables("Vw_Consulta_Cambios_Grupo")))
            End If
            If (Not (ds.Tables("Vw_Consulta_Grupos_Materias")) Is Nothing) Then
                MyBase.Tables.Add(New Vw_Consulta_Grupos_MateriasDataTable(ds.Tables("Vw_Consulta_Grupos_Materias")))
            End If
            If (Not (ds.Tables("Vw_Consulta_Usuarios")) Is Nothing) Then
                MyBase.Tables.Add(New Vw_Consulta_UsuariosDataTable(ds.Tables("Vw_Consulta_Usuarios")))
            End If
            If (Not (ds.Tables("Vw_Consulta_Grupos_Materias_Secciones")) Is Nothing) Then
                MyBase.Tables.Add(New Vw_Consulta_Grupos_Materias_SeccionesDataTable(ds.Tables("Vw_Consulta_Grupos_Materias_Secciones")))
            End If
            If (Not (ds.Tables("Vw_Consulta_Grupos_Materias_Maestros")) Is Nothing) Then
                MyBase.Tables.Add(New Vw_Consulta_Grupos_Materias_MaestrosDataTable(ds.Tables("Vw_Consulta_Grupos_Materias_Maestros")))
            End If
            If (Not (ds.Tables("Vw_Consulta_Grupos_Materias_Aspectos")) Is Nothing) Then
                MyBase.Tables.Add(New Vw_Consulta_Grupos_Materias_AspectosDataTable(ds.Tables("Vw_Consulta_Grupos_Materias_Aspectos")))
            End If
            If (Not (ds.Tables("Vw_Consulta_Grupos_Materias_Aspectos_Maestros")) Is Nothing) Then
                MyBase.Tables.Add(New Vw_Consulta_Grupos_Materias_Aspectos_MaestrosDataTable(ds.Tables("Vw_Consulta_Grupos_Materias_Aspectos_Maestros")))
            End If
            If (Not (ds.Tables("Vw_Consulta_Alumnos_Inscripciones")) Is Nothing) Then
                MyBase.Tables.Add(New Vw_Consulta_Alumnos_InscripcionesDataTable(ds.Tables("Vw_Consulta_Alumnos_Inscripciones")))
            End If
            If (Not (ds.Tables("Vw_Consulta_Alumnos_Notas_Aspecto")) Is Nothing) Then
                MyBase.Tables.Add(New Vw_Consulta_Alumnos_Notas_AspectoDataTable(ds.Tables("Vw_Consulta_Alumnos_Notas_Aspecto")))
            End If
            If (Not (ds.Tables("Vw_Consulta_Alumnos_Notas_Materia")) Is Nothing) Then
                MyBase.Tables.Add(New Vw_Consulta_Alumnos_Notas_MateriaDataTable(ds.Tables("Vw_Consulta_Alumnos_Notas_Materia")))
            End If
            If (Not (ds.Tables("Vw_Grupos_Notas_Avance")) Is Nothing) Then
                MyBase.Tables.Add(New Vw_Grupos_Notas_AvanceDataTable(ds.Tables("Vw_Grupos_Notas_Avance")))
            End If
            If (Not (ds.Tables("Vw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion")) Is Nothing) Then
                MyBase.Tables.Add(New Vw_Consulta_Grupos_Materias_Aspectos_Maestros_CoordinacionDataTable(ds.Tables("Vw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion")))
            End If
            If (Not (ds.Tables("Vw_Consulta_Grupos_Planes_Pago")) Is Nothing) Then
                MyBase.Tables.Add(New Vw_Consulta_Grupos_Planes_PagoDataTable(ds.Tables("Vw_Consulta_Grupos_Planes_Pago")))
            End If
            If (Not (ds.Tables("Vw_Consulta_Alumnos_Distinct")) Is Nothing) Then
                MyBase.Tables.Add(New Vw_Consulta_Alumnos_DistinctDataTable(ds.Tables("Vw_Consulta_Alumnos_Distinct")))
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
    Public ReadOnly Property Vw_Consulta_Alumnos() As Vw_Consulta_AlumnosDataTable
        Get
            Return Me.tableVw_Consulta_Alumnos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vw_Consulta_Familias() As Vw_Consulta_FamiliasDataTable
        Get
            Return Me.tableVw_Consulta_Familias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vw_Consulta_Inscripciones() As Vw_Consulta_InscripcionesDataTable
        Get
            Return Me.tableVw_Consulta_Inscripciones
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vw_Consulta_Grupos() As Vw_Consulta_GruposDataTable
        Get
            Return Me.tableVw_Consulta_Grupos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vw_Consulta_Cuenta_Por_Cobrar() As Vw_Consulta_Cuenta_Por_CobrarDataTable
        Get
            Return Me.tableVw_Consulta_Cuenta_Por_Cobrar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vw_Consulta_Cambios_Grupo() As Vw_Consulta_Cambios_GrupoDataTable
        Get
            Return Me.tableVw_Consulta_Cambios_Grupo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vw_Consulta_Grupos_Materias() As Vw_Consulta_Grupos_MateriasDataTable
        Get
            Return Me.tableVw_Consulta_Grupos_Materias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vw_Consulta_Usuarios() As Vw_Consulta_UsuariosDataTable
        Get
            Return Me.tableVw_Consulta_Usuarios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vw_Consulta_Grupos_Materias_Secciones() As Vw_Consulta_Grupos_Materias_SeccionesDataTable
        Get
            Return Me.tableVw_Consulta_Grupos_Materias_Secciones
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vw_Consulta_Grupos_Materias_Maestros() As Vw_Consulta_Grupos_Materias_MaestrosDataTable
        Get
            Return Me.tableVw_Consulta_Grupos_Materias_Maestros
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vw_Consulta_Grupos_Materias_Aspectos() As Vw_Consulta_Grupos_Materias_AspectosDataTable
        Get
            Return Me.tableVw_Consulta_Grupos_Materias_Aspectos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vw_Consulta_Grupos_Materias_Aspectos_Maestros() As Vw_Consulta_Grupos_Materias_Aspectos_MaestrosDataTable
        Get
            Return Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vw_Consulta_Alumnos_Inscripciones() As Vw_Consulta_Alumnos_InscripcionesDataTable
        Get
            Return Me.tableVw_Consulta_Alumnos_Inscripciones
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vw_Consulta_Alumnos_Notas_Aspecto() As Vw_Consulta_Alumnos_Notas_AspectoDataTable
        Get
            Return Me.tableVw_Consulta_Alumnos_Notas_Aspecto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vw_Consulta_Alumnos_Notas_Materia() As Vw_Consulta_Alumnos_Notas_MateriaDataTable
        Get
            Return Me.tableVw_Consulta_Alumnos_Notas_Materia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vw_Grupos_Notas_Avance() As Vw_Grupos_Notas_AvanceDataTable
        Get
            Return Me.tableVw_Grupos_Notas_Avance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion() As Vw_Consulta_Grupos_Materias_Aspectos_Maestros_CoordinacionDataTable
        Get
            Return Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vw_Consulta_Grupos_Planes_Pago() As Vw_Consulta_Grupos_Planes_PagoDataTable
        Get
            Return Me.tableVw_Consulta_Grupos_Planes_Pago
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vw_Consulta_Alumnos_Distinct() As Vw_Consulta_Alumnos_DistinctDataTable
        Get
            Return Me.tableVw_Consulta_Alumnos_Distinct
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
        Dim cln As consultasDS = CType(MyBase.Clone,consultasDS)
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
    
End Class

Partial Public Class consultasDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Vw_Consulta_AlumnosRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismadre_emailNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos.madre_emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmadre_emailNull()
            Me(Me.tableVw_Consulta_Alumnos.madre_emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispadre_emailNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos.padre_emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpadre_emailNull()
            Me(Me.tableVw_Consulta_Alumnos.padre_emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isencargado_emailNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos.encargado_emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setencargado_emailNull()
            Me(Me.tableVw_Consulta_Alumnos.encargado_emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isalumno_fecha_nacNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos.alumno_fecha_nacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setalumno_fecha_nacNull()
            Me(Me.tableVw_Consulta_Alumnos.alumno_fecha_nacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismodalidad_dscNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos.modalidad_dscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmodalidad_dscNull()
            Me(Me.tableVw_Consulta_Alumnos.modalidad_dscColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Vw_Consulta_FamiliasRow
        Inherits Global.System.Data.DataRow
        
        Private tableVw_Consulta_Familias As Vw_Consulta_FamiliasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVw_Consulta_Familias = CType(Me.Table,Vw_Consulta_FamiliasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property familia_id() As Integer
            Get
                Return CType(Me(Me.tableVw_Consulta_Familias.familia_idColumn),Integer)
            End Get
            Set
                Me(Me.tableVw_Consulta_Familias.familia_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codigo_alterno() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Familias.codigo_alternoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigo_alterno' in table 'Vw_Consulta_Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Familias.codigo_alternoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nombre_Padre() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Familias.Nombre_PadreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Padre' in table 'Vw_Consulta_Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Familias.Nombre_PadreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Celular_Padre() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Familias.Celular_PadreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Celular_Padre' in table 'Vw_Consulta_Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Familias.Celular_PadreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nombre_Madre() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Familias.Nombre_MadreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Madre' in table 'Vw_Consulta_Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Familias.Nombre_MadreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Celular_Madre() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Familias.Celular_MadreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Celular_Madre' in table 'Vw_Consulta_Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Familias.Celular_MadreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nombre_Encargado() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Familias.Nombre_EncargadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Encargado' in table 'Vw_Consulta_Familias' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Familias.Nombre_EncargadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Celular_Encargado() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Familias.Celular_EncargadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Celular_Encargado' in table 'Vw_Consulta_Familias' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Familias.Celular_EncargadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hijos() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Familias.hijosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hijos' in table 'Vw_Consulta_Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Familias.hijosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscodigo_alternoNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Familias.codigo_alternoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcodigo_alternoNull()
            Me(Me.tableVw_Consulta_Familias.codigo_alternoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNombre_PadreNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Familias.Nombre_PadreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNombre_PadreNull()
            Me(Me.tableVw_Consulta_Familias.Nombre_PadreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCelular_PadreNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Familias.Celular_PadreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCelular_PadreNull()
            Me(Me.tableVw_Consulta_Familias.Celular_PadreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNombre_MadreNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Familias.Nombre_MadreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNombre_MadreNull()
            Me(Me.tableVw_Consulta_Familias.Nombre_MadreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCelular_MadreNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Familias.Celular_MadreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCelular_MadreNull()
            Me(Me.tableVw_Consulta_Familias.Celular_MadreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNombre_EncargadoNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Familias.Nombre_EncargadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNombre_EncargadoNull()
            Me(Me.tableVw_Consulta_Familias.Nombre_EncargadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCelular_EncargadoNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Familias.Celular_EncargadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCelular_EncargadoNull()
            Me(Me.tableVw_Consulta_Familias.Celular_EncargadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IshijosNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Familias.hijosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SethijosNull()
            Me(Me.tableVw_Consulta_Familias.hijosColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Vw_Consulta_InscripcionesRow
        Inherits Global.System.Data.DataRow
        
        Private tableVw_Consulta_Inscripciones As Vw_Consulta_InscripcionesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVw_Consulta_Inscripciones = CType(Me.Table,Vw_Consulta_InscripcionesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property inscripcion_id() As Decimal
            Get
                Return CType(Me(Me.tableVw_Consulta_Inscripciones.inscripcion_idColumn),Decimal)
            End Get
            Set
                Me(Me.tableVw_Consulta_Inscripciones.inscripcion_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property alumno_id() As Integer
            Get
                Return CType(Me(Me.tableVw_Consulta_Inscripciones.alumno_idColumn),Integer)
            End Get
            Set
                Me(Me.tableVw_Consulta_Inscripciones.alumno_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grupo_id() As Integer
            Get
                Return CType(Me(Me.tableVw_Consulta_Inscripciones.grupo_idColumn),Integer)
            End Get
            Set
                Me(Me.tableVw_Consulta_Inscripciones.grupo_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grupo_dsc() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Inscripciones.grupo_dscColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Inscripciones.grupo_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ciclo_id() As Short
            Get
                Return CType(Me(Me.tableVw_Consulta_Inscripciones.ciclo_idColumn),Short)
            End Get
            Set
                Me(Me.tableVw_Consulta_Inscripciones.ciclo_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ciclo_dsc() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Inscripciones.ciclo_dscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ciclo_dsc' in table 'Vw_Consulta_Inscripciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Inscripciones.ciclo_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property seccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Inscripciones.seccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'seccion' in table 'Vw_Consulta_Inscripciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Inscripciones.seccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property alumno_apellidos() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Inscripciones.alumno_apellidosColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Inscripciones.alumno_apellidosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property alumno_nombres() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Inscripciones.alumno_nombresColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Inscripciones.alumno_nombresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property estatus_id() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Inscripciones.estatus_idColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Inscripciones.estatus_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property estatus_dsc() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Inscripciones.estatus_dscColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Inscripciones.estatus_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codigo_alterno() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Inscripciones.codigo_alternoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigo_alterno' in table 'Vw_Consulta_Inscripciones' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Inscripciones.codigo_alternoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isciclo_dscNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Inscripciones.ciclo_dscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setciclo_dscNull()
            Me(Me.tableVw_Consulta_Inscripciones.ciclo_dscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsseccionNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Inscripciones.seccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetseccionNull()
            Me(Me.tableVw_Consulta_Inscripciones.seccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscodigo_alternoNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Inscripciones.codigo_alternoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcodigo_alternoNull()
            Me(Me.tableVw_Consulta_Inscripciones.codigo_alternoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class Vw_Consulta_GruposRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVw_Consulta_Grupos = CType(Me.Table,Vw_Consulta_GruposDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grupo_id() As Integer
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos.grupo_idColumn),Integer)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos.grupo_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grupo_dsc() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos.grupo_dscColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos.grupo_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codigo_alterno() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos.codigo_alternoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigo_alterno' in table 'Vw_Consulta_Grupos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos.codigo_alternoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ciclo_id() As Short
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos.ciclo_idColumn),Short)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos.ciclo_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property colegio_id() As Short
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos.colegio_idColumn),Short)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos.colegio_idColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class Vw_Consulta_Cuenta_Por_CobrarRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfamilia_idNull()
            Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.familia_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscod_famNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Cuenta_Por_Cobrar.cod_famColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcod_famNull()
            Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.cod_famColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isestatus_idNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Cuenta_Por_Cobrar.estatus_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setestatus_idNull()
            Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.estatus_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isestatus_dscNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Cuenta_Por_Cobrar.estatus_dscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setestatus_dscNull()
            Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.estatus_dscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsobservacionesNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Cuenta_Por_Cobrar.observacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetobservacionesNull()
            Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.observacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsusuarioNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Cuenta_Por_Cobrar.usuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetusuarioNull()
            Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.usuarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfecha_pagoNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Cuenta_Por_Cobrar.fecha_pagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfecha_pagoNull()
            Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.fecha_pagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdocumento_pagoNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Cuenta_Por_Cobrar.documento_pagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdocumento_pagoNull()
            Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.documento_pagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnumero_documentoNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Cuenta_Por_Cobrar.numero_documentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnumero_documentoNull()
            Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.numero_documentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRecibo_FacturaNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Cuenta_Por_Cobrar.Recibo_FacturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRecibo_FacturaNull()
            Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.Recibo_FacturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsserieNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Cuenta_Por_Cobrar.serieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetserieNull()
            Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.serieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCajero1Null() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Cuenta_Por_Cobrar.Cajero1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCajero1Null()
            Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.Cajero1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTipo_Doc_PagoNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Cuenta_Por_Cobrar.Tipo_Doc_PagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTipo_Doc_PagoNull()
            Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.Tipo_Doc_PagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istransaccion_idNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Cuenta_Por_Cobrar.transaccion_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settransaccion_idNull()
            Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.transaccion_idColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Vw_Consulta_Cambios_GrupoRow
        Inherits Global.System.Data.DataRow
        
        Private tableVw_Consulta_Cambios_Grupo As Vw_Consulta_Cambios_GrupoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVw_Consulta_Cambios_Grupo = CType(Me.Table,Vw_Consulta_Cambios_GrupoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cambio_id() As Integer
            Get
                Return CType(Me(Me.tableVw_Consulta_Cambios_Grupo.cambio_idColumn),Integer)
            End Get
            Set
                Me(Me.tableVw_Consulta_Cambios_Grupo.cambio_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property inscripcion_anterior_id() As Decimal
            Get
                Return CType(Me(Me.tableVw_Consulta_Cambios_Grupo.inscripcion_anterior_idColumn),Decimal)
            End Get
            Set
                Me(Me.tableVw_Consulta_Cambios_Grupo.inscripcion_anterior_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Grupo_Anterior() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Cambios_Grupo.Grupo_AnteriorColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Cambios_Grupo.Grupo_AnteriorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grupo_nuevo_id() As Integer
            Get
                Return CType(Me(Me.tableVw_Consulta_Cambios_Grupo.grupo_nuevo_idColumn),Integer)
            End Get
            Set
                Me(Me.tableVw_Consulta_Cambios_Grupo.grupo_nuevo_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Grupo_Nuevo() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Cambios_Grupo.Grupo_NuevoColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Cambios_Grupo.Grupo_NuevoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property seccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Cambios_Grupo.seccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'seccion' in table 'Vw_Consulta_Cambios_Grupo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Cambios_Grupo.seccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cod_alumno() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Cambios_Grupo.cod_alumnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cod_alumno' in table 'Vw_Consulta_Cambios_Grupo' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Cambios_Grupo.cod_alumnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property alumno_id() As Integer
            Get
                Return CType(Me(Me.tableVw_Consulta_Cambios_Grupo.alumno_idColumn),Integer)
            End Get
            Set
                Me(Me.tableVw_Consulta_Cambios_Grupo.alumno_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nombre_alumno() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Cambios_Grupo.nombre_alumnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nombre_alumno' in table 'Vw_Consulta_Cambios_Grupo' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Cambios_Grupo.nombre_alumnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsseccionNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Cambios_Grupo.seccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetseccionNull()
            Me(Me.tableVw_Consulta_Cambios_Grupo.seccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscod_alumnoNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Cambios_Grupo.cod_alumnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcod_alumnoNull()
            Me(Me.tableVw_Consulta_Cambios_Grupo.cod_alumnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnombre_alumnoNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Cambios_Grupo.nombre_alumnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnombre_alumnoNull()
            Me(Me.tableVw_Consulta_Cambios_Grupo.nombre_alumnoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Vw_Consulta_Grupos_MateriasRow
        Inherits Global.System.Data.DataRow
        
        Private tableVw_Consulta_Grupos_Materias As Vw_Consulta_Grupos_MateriasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVw_Consulta_Grupos_Materias = CType(Me.Table,Vw_Consulta_Grupos_MateriasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property asignacion_id() As Integer
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias.asignacion_idColumn),Integer)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias.asignacion_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property materia_id() As Integer
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias.materia_idColumn),Integer)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias.materia_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property materia_dsc() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias.materia_dscColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias.materia_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grupo_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias.grupo_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grupo_id' in table 'Vw_Consulta_Grupos_Materias' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias.grupo_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grupo_dsc() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias.grupo_dscColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias.grupo_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ciclo_id() As Short
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias.ciclo_idColumn),Short)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias.ciclo_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ciclo_dsc() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias.ciclo_dscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ciclo_dsc' in table 'Vw_Consulta_Grupos_Materias' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias.ciclo_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias.p1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1' in table 'Vw_Consulta_Grupos_Materias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias.p1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias.p2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2' in table 'Vw_Consulta_Grupos_Materias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias.p2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias.p3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p3' in table 'Vw_Consulta_Grupos_Materias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias.p3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias.p4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p4' in table 'Vw_Consulta_Grupos_Materias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias.p4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pct_Final() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias.Pct_FinalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pct_Final' in table 'Vw_Consulta_Grupos_Materias' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias.Pct_FinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tag() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias.tagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tag' in table 'Vw_Consulta_Grupos_Materias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias.tagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isgrupo_idNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias.grupo_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setgrupo_idNull()
            Me(Me.tableVw_Consulta_Grupos_Materias.grupo_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isciclo_dscNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias.ciclo_dscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setciclo_dscNull()
            Me(Me.tableVw_Consulta_Grupos_Materias.ciclo_dscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isp1Null() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias.p1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setp1Null()
            Me(Me.tableVw_Consulta_Grupos_Materias.p1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isp2Null() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias.p2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setp2Null()
            Me(Me.tableVw_Consulta_Grupos_Materias.p2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isp3Null() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias.p3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setp3Null()
            Me(Me.tableVw_Consulta_Grupos_Materias.p3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isp4Null() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias.p4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setp4Null()
            Me(Me.tableVw_Consulta_Grupos_Materias.p4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPct_FinalNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias.Pct_FinalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPct_FinalNull()
            Me(Me.tableVw_Consulta_Grupos_Materias.Pct_FinalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstagNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias.tagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettagNull()
            Me(Me.tableVw_Consulta_Grupos_Materias.tagColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Vw_Consulta_UsuariosRow
        Inherits Global.System.Data.DataRow
        
        Private tableVw_Consulta_Usuarios As Vw_Consulta_UsuariosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVw_Consulta_Usuarios = CType(Me.Table,Vw_Consulta_UsuariosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property maestro_id() As Integer
            Get
                Return CType(Me(Me.tableVw_Consulta_Usuarios.maestro_idColumn),Integer)
            End Get
            Set
                Me(Me.tableVw_Consulta_Usuarios.maestro_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property maestro_nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Usuarios.maestro_nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'maestro_nombre' in table 'Vw_Consulta_Usuarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Usuarios.maestro_nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property usuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Usuarios.usuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'usuario' in table 'Vw_Consulta_Usuarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Usuarios.usuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismaestro_nombreNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Usuarios.maestro_nombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmaestro_nombreNull()
            Me(Me.tableVw_Consulta_Usuarios.maestro_nombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsusuarioNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Usuarios.usuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetusuarioNull()
            Me(Me.tableVw_Consulta_Usuarios.usuarioColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Vw_Consulta_Grupos_Materias_SeccionesRow
        Inherits Global.System.Data.DataRow
        
        Private tableVw_Consulta_Grupos_Materias_Secciones As Vw_Consulta_Grupos_Materias_SeccionesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVw_Consulta_Grupos_Materias_Secciones = CType(Me.Table,Vw_Consulta_Grupos_Materias_SeccionesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property asignacion_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.asignacion_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'asignacion_id' in table 'Vw_Consulta_Grupos_Materias_Secci"& _ 
                            "ones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.asignacion_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property materia_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.materia_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'materia_id' in table 'Vw_Consulta_Grupos_Materias_Seccione"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.materia_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property materia_dsc() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.materia_dscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'materia_dsc' in table 'Vw_Consulta_Grupos_Materias_Seccion"& _ 
                            "es' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.materia_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grupo_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.grupo_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grupo_id' in table 'Vw_Consulta_Grupos_Materias_Secciones'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.grupo_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grupo_dsc() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.grupo_dscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grupo_dsc' in table 'Vw_Consulta_Grupos_Materias_Secciones"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.grupo_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property seccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.seccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'seccion' in table 'Vw_Consulta_Grupos_Materias_Secciones' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.seccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ciclo_id() As Short
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.ciclo_idColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ciclo_id' in table 'Vw_Consulta_Grupos_Materias_Secciones'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.ciclo_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ciclo_dsc() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.ciclo_dscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ciclo_dsc' in table 'Vw_Consulta_Grupos_Materias_Secciones"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.ciclo_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property colegio_id() As Short
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.colegio_idColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'colegio_id' in table 'Vw_Consulta_Grupos_Materias_Seccione"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.colegio_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cuantos() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.cuantosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cuantos' in table 'Vw_Consulta_Grupos_Materias_Secciones' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.cuantosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property estatus_ciclo() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.estatus_cicloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'estatus_ciclo' in table 'Vw_Consulta_Grupos_Materias_Secci"& _ 
                            "ones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.estatus_cicloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isasignacion_idNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Secciones.asignacion_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setasignacion_idNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.asignacion_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismateria_idNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Secciones.materia_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmateria_idNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.materia_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismateria_dscNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Secciones.materia_dscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmateria_dscNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.materia_dscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isgrupo_idNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Secciones.grupo_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setgrupo_idNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.grupo_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isgrupo_dscNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Secciones.grupo_dscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setgrupo_dscNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.grupo_dscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsseccionNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Secciones.seccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetseccionNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.seccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isciclo_idNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Secciones.ciclo_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setciclo_idNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.ciclo_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isciclo_dscNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Secciones.ciclo_dscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setciclo_dscNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.ciclo_dscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscolegio_idNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Secciones.colegio_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcolegio_idNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.colegio_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscuantosNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Secciones.cuantosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcuantosNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.cuantosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isestatus_cicloNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Secciones.estatus_cicloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setestatus_cicloNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Secciones.estatus_cicloColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Vw_Consulta_Grupos_Materias_MaestrosRow
        Inherits Global.System.Data.DataRow
        
        Private tableVw_Consulta_Grupos_Materias_Maestros As Vw_Consulta_Grupos_Materias_MaestrosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVw_Consulta_Grupos_Materias_Maestros = CType(Me.Table,Vw_Consulta_Grupos_Materias_MaestrosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property maestro_asignacion_id() As Decimal
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Maestros.maestro_asignacion_idColumn),Decimal)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Maestros.maestro_asignacion_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property asignacion_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Maestros.asignacion_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'asignacion_id' in table 'Vw_Consulta_Grupos_Materias_Maest"& _ 
                            "ros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Maestros.asignacion_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grupo_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Maestros.grupo_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grupo_id' in table 'Vw_Consulta_Grupos_Materias_Maestros' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Maestros.grupo_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grupo_dsc() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Maestros.grupo_dscColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Maestros.grupo_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property maestro_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Maestros.maestro_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'maestro_id' in table 'Vw_Consulta_Grupos_Materias_Maestros"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Maestros.maestro_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property seccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Maestros.seccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'seccion' in table 'Vw_Consulta_Grupos_Materias_Maestros' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Maestros.seccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property materia_dsc() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Maestros.materia_dscColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Maestros.materia_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property maestro_nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Maestros.maestro_nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'maestro_nombre' in table 'Vw_Consulta_Grupos_Materias_Maes"& _ 
                            "tros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Maestros.maestro_nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ciclo_id() As Short
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Maestros.ciclo_idColumn),Short)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Maestros.ciclo_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ciclo_dsc() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Maestros.ciclo_dscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ciclo_dsc' in table 'Vw_Consulta_Grupos_Materias_Maestros'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Maestros.ciclo_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property estatus_ciclo_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Maestros.estatus_ciclo_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'estatus_ciclo_id' in table 'Vw_Consulta_Grupos_Materias_Ma"& _ 
                            "estros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Maestros.estatus_ciclo_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isasignacion_idNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Maestros.asignacion_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setasignacion_idNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Maestros.asignacion_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isgrupo_idNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Maestros.grupo_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setgrupo_idNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Maestros.grupo_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismaestro_idNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Maestros.maestro_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmaestro_idNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Maestros.maestro_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsseccionNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Maestros.seccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetseccionNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Maestros.seccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismaestro_nombreNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Maestros.maestro_nombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmaestro_nombreNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Maestros.maestro_nombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isciclo_dscNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Maestros.ciclo_dscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setciclo_dscNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Maestros.ciclo_dscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isestatus_ciclo_idNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Maestros.estatus_ciclo_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setestatus_ciclo_idNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Maestros.estatus_ciclo_idColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Vw_Consulta_Grupos_Materias_AspectosRow
        Inherits Global.System.Data.DataRow
        
        Private tableVw_Consulta_Grupos_Materias_Aspectos As Vw_Consulta_Grupos_Materias_AspectosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVw_Consulta_Grupos_Materias_Aspectos = CType(Me.Table,Vw_Consulta_Grupos_Materias_AspectosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aspecto_mat_id() As Decimal
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.aspecto_mat_idColumn),Decimal)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.aspecto_mat_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property asignacion_id() As Integer
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.asignacion_idColumn),Integer)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.asignacion_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grupo_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.grupo_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grupo_id' in table 'Vw_Consulta_Grupos_Materias_Aspectos' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.grupo_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grupo_dsc() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.grupo_dscColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.grupo_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aspecto_id() As Decimal
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.aspecto_idColumn),Decimal)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.aspecto_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aspecto_dsc() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.aspecto_dscColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.aspecto_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valor_zona_p1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.valor_zona_p1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valor_zona_p1' in table 'Vw_Consulta_Grupos_Materias_Aspec"& _ 
                            "tos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.valor_zona_p1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valor_zona_p2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.valor_zona_p2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valor_zona_p2' in table 'Vw_Consulta_Grupos_Materias_Aspec"& _ 
                            "tos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.valor_zona_p2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valor_zona_p3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.valor_zona_p3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valor_zona_p3' in table 'Vw_Consulta_Grupos_Materias_Aspec"& _ 
                            "tos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.valor_zona_p3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valor_zona_p4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.valor_zona_p4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valor_zona_p4' in table 'Vw_Consulta_Grupos_Materias_Aspec"& _ 
                            "tos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.valor_zona_p4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property estatus_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.estatus_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'estatus_id' in table 'Vw_Consulta_Grupos_Materias_Aspectos"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.estatus_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property estatus_dsc() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.estatus_dscColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.estatus_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ciclo_id() As Short
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.ciclo_idColumn),Short)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.ciclo_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ciclo_dsc() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.ciclo_dscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ciclo_dsc' in table 'Vw_Consulta_Grupos_Materias_Aspectos'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.ciclo_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property colegio_id() As Short
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.colegio_idColumn),Short)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.colegio_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property materia_id() As Integer
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.materia_idColumn),Integer)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.materia_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property materia_dsc() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.materia_dscColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.materia_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property incluir_promedio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.incluir_promedioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incluir_promedio' in table 'Vw_Consulta_Grupos_Materias_As"& _ 
                            "pectos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.incluir_promedioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isgrupo_idNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Aspectos.grupo_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setgrupo_idNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.grupo_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isvalor_zona_p1Null() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Aspectos.valor_zona_p1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setvalor_zona_p1Null()
            Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.valor_zona_p1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isvalor_zona_p2Null() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Aspectos.valor_zona_p2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setvalor_zona_p2Null()
            Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.valor_zona_p2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isvalor_zona_p3Null() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Aspectos.valor_zona_p3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setvalor_zona_p3Null()
            Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.valor_zona_p3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isvalor_zona_p4Null() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Aspectos.valor_zona_p4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setvalor_zona_p4Null()
            Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.valor_zona_p4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isestatus_idNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Aspectos.estatus_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setestatus_idNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.estatus_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isciclo_dscNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Aspectos.ciclo_dscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setciclo_dscNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.ciclo_dscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isincluir_promedioNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Aspectos.incluir_promedioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setincluir_promedioNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos.incluir_promedioColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Vw_Consulta_Grupos_Materias_Aspectos_MaestrosRow
        Inherits Global.System.Data.DataRow
        
        Private tableVw_Consulta_Grupos_Materias_Aspectos_Maestros As Vw_Consulta_Grupos_Materias_Aspectos_MaestrosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros = CType(Me.Table,Vw_Consulta_Grupos_Materias_Aspectos_MaestrosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aspecto_mat_id() As Decimal
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.aspecto_mat_idColumn),Decimal)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.aspecto_mat_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property asignacion_id() As Integer
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.asignacion_idColumn),Integer)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.asignacion_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grupo_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.grupo_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grupo_id' in table 'Vw_Consulta_Grupos_Materias_Aspectos_M"& _ 
                            "aestros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.grupo_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grupo_dsc() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.grupo_dscColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.grupo_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aspecto_id() As Decimal
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.aspecto_idColumn),Decimal)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.aspecto_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aspecto_dsc() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.aspecto_dscColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.aspecto_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valor_zona_p1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.valor_zona_p1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valor_zona_p1' in table 'Vw_Consulta_Grupos_Materias_Aspec"& _ 
                            "tos_Maestros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.valor_zona_p1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valor_zona_p2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.valor_zona_p2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valor_zona_p2' in table 'Vw_Consulta_Grupos_Materias_Aspec"& _ 
                            "tos_Maestros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.valor_zona_p2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valor_zona_p3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.valor_zona_p3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valor_zona_p3' in table 'Vw_Consulta_Grupos_Materias_Aspec"& _ 
                            "tos_Maestros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.valor_zona_p3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valor_zona_p4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.valor_zona_p4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valor_zona_p4' in table 'Vw_Consulta_Grupos_Materias_Aspec"& _ 
                            "tos_Maestros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.valor_zona_p4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property estatus_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.estatus_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'estatus_id' in table 'Vw_Consulta_Grupos_Materias_Aspectos"& _ 
                            "_Maestros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.estatus_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property estatus_dsc() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.estatus_dscColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.estatus_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ciclo_id() As Short
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.ciclo_idColumn),Short)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.ciclo_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ciclo_dsc() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.ciclo_dscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ciclo_dsc' in table 'Vw_Consulta_Grupos_Materias_Aspectos_"& _ 
                            "Maestros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.ciclo_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property colegio_id() As Short
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.colegio_idColumn),Short)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.colegio_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property materia_id() As Integer
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.materia_idColumn),Integer)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.materia_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property materia_dsc() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.materia_dscColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.materia_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property maestro_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.maestro_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'maestro_id' in table 'Vw_Consulta_Grupos_Materias_Aspectos"& _ 
                            "_Maestros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.maestro_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property maestro_nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.maestro_nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'maestro_nombre' in table 'Vw_Consulta_Grupos_Materias_Aspe"& _ 
                            "ctos_Maestros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.maestro_nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property seccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.seccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'seccion' in table 'Vw_Consulta_Grupos_Materias_Aspectos_Ma"& _ 
                            "estros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.seccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isgrupo_idNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.grupo_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setgrupo_idNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.grupo_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isvalor_zona_p1Null() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.valor_zona_p1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setvalor_zona_p1Null()
            Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.valor_zona_p1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isvalor_zona_p2Null() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.valor_zona_p2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setvalor_zona_p2Null()
            Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.valor_zona_p2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isvalor_zona_p3Null() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.valor_zona_p3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setvalor_zona_p3Null()
            Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.valor_zona_p3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isvalor_zona_p4Null() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.valor_zona_p4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setvalor_zona_p4Null()
            Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.valor_zona_p4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isestatus_idNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.estatus_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setestatus_idNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.estatus_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isciclo_dscNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.ciclo_dscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setciclo_dscNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.ciclo_dscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismaestro_idNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.maestro_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmaestro_idNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.maestro_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismaestro_nombreNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.maestro_nombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmaestro_nombreNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.maestro_nombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsseccionNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.seccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetseccionNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.seccionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Vw_Consulta_Alumnos_InscripcionesRow
        Inherits Global.System.Data.DataRow
        
        Private tableVw_Consulta_Alumnos_Inscripciones As Vw_Consulta_Alumnos_InscripcionesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVw_Consulta_Alumnos_Inscripciones = CType(Me.Table,Vw_Consulta_Alumnos_InscripcionesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property inscripcion_id() As Decimal
            Get
                Return CType(Me(Me.tableVw_Consulta_Alumnos_Inscripciones.inscripcion_idColumn),Decimal)
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Inscripciones.inscripcion_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nombre_Alumno() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Inscripciones.Nombre_AlumnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Alumno' in table 'Vw_Consulta_Alumnos_Inscripciones"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Inscripciones.Nombre_AlumnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property alumno_id() As Integer
            Get
                Return CType(Me(Me.tableVw_Consulta_Alumnos_Inscripciones.alumno_idColumn),Integer)
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Inscripciones.alumno_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNombre_AlumnoNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos_Inscripciones.Nombre_AlumnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNombre_AlumnoNull()
            Me(Me.tableVw_Consulta_Alumnos_Inscripciones.Nombre_AlumnoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Vw_Consulta_Alumnos_Notas_AspectoRow
        Inherits Global.System.Data.DataRow
        
        Private tableVw_Consulta_Alumnos_Notas_Aspecto As Vw_Consulta_Alumnos_Notas_AspectoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVw_Consulta_Alumnos_Notas_Aspecto = CType(Me.Table,Vw_Consulta_Alumnos_Notas_AspectoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ciclo_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.ciclo_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ciclo_id' in table 'Vw_Consulta_Alumnos_Notas_Aspecto' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.ciclo_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grupo_dsc() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.grupo_dscColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.grupo_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property seccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.seccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'seccion' in table 'Vw_Consulta_Alumnos_Notas_Aspecto' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.seccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nombre_Alumno() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.Nombre_AlumnoColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.Nombre_AlumnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property materia_dsc() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.materia_dscColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.materia_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aspecto_mat_id() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.aspecto_mat_idColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'aspecto_mat_id' in table 'Vw_Consulta_Alumnos_Notas_Aspect"& _ 
                            "o' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.aspecto_mat_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aspecto_dsc() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.aspecto_dscColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.aspecto_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property inscripcion_id() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.inscripcion_idColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inscripcion_id' in table 'Vw_Consulta_Alumnos_Notas_Aspect"& _ 
                            "o' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.inscripcion_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property evaluacion_id() As Decimal
            Get
                Return CType(Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.evaluacion_idColumn),Decimal)
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.evaluacion_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P1_Nota() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.P1_NotaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P1_Nota' in table 'Vw_Consulta_Alumnos_Notas_Aspecto' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.P1_NotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P2_Nota() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.P2_NotaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P2_Nota' in table 'Vw_Consulta_Alumnos_Notas_Aspecto' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.P2_NotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P3_Nota() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.P3_NotaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P3_Nota' in table 'Vw_Consulta_Alumnos_Notas_Aspecto' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.P3_NotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P4_Nota() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.P4_NotaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P4_Nota' in table 'Vw_Consulta_Alumnos_Notas_Aspecto' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.P4_NotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isciclo_idNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.ciclo_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setciclo_idNull()
            Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.ciclo_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsseccionNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.seccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetseccionNull()
            Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.seccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isaspecto_mat_idNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.aspecto_mat_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setaspecto_mat_idNull()
            Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.aspecto_mat_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isinscripcion_idNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.inscripcion_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setinscripcion_idNull()
            Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.inscripcion_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsP1_NotaNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.P1_NotaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetP1_NotaNull()
            Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.P1_NotaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsP2_NotaNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.P2_NotaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetP2_NotaNull()
            Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.P2_NotaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsP3_NotaNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.P3_NotaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetP3_NotaNull()
            Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.P3_NotaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsP4_NotaNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.P4_NotaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetP4_NotaNull()
            Me(Me.tableVw_Consulta_Alumnos_Notas_Aspecto.P4_NotaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Vw_Consulta_Alumnos_Notas_MateriaRow
        Inherits Global.System.Data.DataRow
        
        Private tableVw_Consulta_Alumnos_Notas_Materia As Vw_Consulta_Alumnos_Notas_MateriaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVw_Consulta_Alumnos_Notas_Materia = CType(Me.Table,Vw_Consulta_Alumnos_Notas_MateriaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ciclo_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Notas_Materia.ciclo_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ciclo_id' in table 'Vw_Consulta_Alumnos_Notas_Materia' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Notas_Materia.ciclo_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grupo_dsc() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Alumnos_Notas_Materia.grupo_dscColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Notas_Materia.grupo_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property seccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Notas_Materia.seccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'seccion' in table 'Vw_Consulta_Alumnos_Notas_Materia' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Notas_Materia.seccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nombre_alumno() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Alumnos_Notas_Materia.nombre_alumnoColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Notas_Materia.nombre_alumnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property materia_dsc() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Alumnos_Notas_Materia.materia_dscColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Notas_Materia.materia_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p1_nota() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Notas_Materia.p1_notaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p1_nota' in table 'Vw_Consulta_Alumnos_Notas_Materia' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Notas_Materia.p1_notaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p2_nota() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Notas_Materia.p2_notaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p2_nota' in table 'Vw_Consulta_Alumnos_Notas_Materia' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Notas_Materia.p2_notaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p3_nota() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Notas_Materia.p3_notaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p3_nota' in table 'Vw_Consulta_Alumnos_Notas_Materia' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Notas_Materia.p3_notaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p4_nota() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Notas_Materia.p4_notaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p4_nota' in table 'Vw_Consulta_Alumnos_Notas_Materia' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Notas_Materia.p4_notaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nota_Anual() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Notas_Materia.Nota_AnualColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nota_Anual' in table 'Vw_Consulta_Alumnos_Notas_Materia' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Notas_Materia.Nota_AnualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isciclo_idNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos_Notas_Materia.ciclo_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setciclo_idNull()
            Me(Me.tableVw_Consulta_Alumnos_Notas_Materia.ciclo_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsseccionNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos_Notas_Materia.seccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetseccionNull()
            Me(Me.tableVw_Consulta_Alumnos_Notas_Materia.seccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isp1_notaNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos_Notas_Materia.p1_notaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setp1_notaNull()
            Me(Me.tableVw_Consulta_Alumnos_Notas_Materia.p1_notaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isp2_notaNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos_Notas_Materia.p2_notaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setp2_notaNull()
            Me(Me.tableVw_Consulta_Alumnos_Notas_Materia.p2_notaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isp3_notaNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos_Notas_Materia.p3_notaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setp3_notaNull()
            Me(Me.tableVw_Consulta_Alumnos_Notas_Materia.p3_notaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isp4_notaNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos_Notas_Materia.p4_notaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setp4_notaNull()
            Me(Me.tableVw_Consulta_Alumnos_Notas_Materia.p4_notaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNota_AnualNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos_Notas_Materia.Nota_AnualColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNota_AnualNull()
            Me(Me.tableVw_Consulta_Alumnos_Notas_Materia.Nota_AnualColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Vw_Grupos_Notas_AvanceRow
        Inherits Global.System.Data.DataRow
        
        Private tableVw_Grupos_Notas_Avance As Vw_Grupos_Notas_AvanceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVw_Grupos_Notas_Avance = CType(Me.Table,Vw_Grupos_Notas_AvanceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ciclo_id() As Short
            Get
                Return CType(Me(Me.tableVw_Grupos_Notas_Avance.ciclo_idColumn),Short)
            End Get
            Set
                Me(Me.tableVw_Grupos_Notas_Avance.ciclo_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grupo_id() As Integer
            Get
                Return CType(Me(Me.tableVw_Grupos_Notas_Avance.grupo_idColumn),Integer)
            End Get
            Set
                Me(Me.tableVw_Grupos_Notas_Avance.grupo_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grupo_dsc() As String
            Get
                Return CType(Me(Me.tableVw_Grupos_Notas_Avance.grupo_dscColumn),String)
            End Get
            Set
                Me(Me.tableVw_Grupos_Notas_Avance.grupo_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property seccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Grupos_Notas_Avance.seccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'seccion' in table 'Vw_Grupos_Notas_Avance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Grupos_Notas_Avance.seccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property materia_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Grupos_Notas_Avance.materia_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'materia_id' in table 'Vw_Grupos_Notas_Avance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Grupos_Notas_Avance.materia_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property materia_dsc() As String
            Get
                Return CType(Me(Me.tableVw_Grupos_Notas_Avance.materia_dscColumn),String)
            End Get
            Set
                Me(Me.tableVw_Grupos_Notas_Avance.materia_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aspectos_asignados_materia() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Grupos_Notas_Avance.aspectos_asignados_materiaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'aspectos_asignados_materia' in table 'Vw_Grupos_Notas_Avan"& _ 
                            "ce' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Grupos_Notas_Avance.aspectos_asignados_materiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property alumnos_asignados_grupo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Grupos_Notas_Avance.alumnos_asignados_grupoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alumnos_asignados_grupo' in table 'Vw_Grupos_Notas_Avance'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Grupos_Notas_Avance.alumnos_asignados_grupoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property total_aspectos_esperados() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Grupos_Notas_Avance.total_aspectos_esperadosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_aspectos_esperados' in table 'Vw_Grupos_Notas_Avance"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Grupos_Notas_Avance.total_aspectos_esperadosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property total_aspectos_ingresadosP1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Grupos_Notas_Avance.total_aspectos_ingresadosP1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_aspectos_ingresadosP1' in table 'Vw_Grupos_Notas_Ava"& _ 
                            "nce' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Grupos_Notas_Avance.total_aspectos_ingresadosP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PctAvanceP1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Grupos_Notas_Avance.PctAvanceP1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PctAvanceP1' in table 'Vw_Grupos_Notas_Avance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Grupos_Notas_Avance.PctAvanceP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property total_aspectos_ingresadosP2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Grupos_Notas_Avance.total_aspectos_ingresadosP2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_aspectos_ingresadosP2' in table 'Vw_Grupos_Notas_Ava"& _ 
                            "nce' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Grupos_Notas_Avance.total_aspectos_ingresadosP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PctAvanceP2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Grupos_Notas_Avance.PctAvanceP2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PctAvanceP2' in table 'Vw_Grupos_Notas_Avance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Grupos_Notas_Avance.PctAvanceP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property total_aspectos_ingresadosP3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Grupos_Notas_Avance.total_aspectos_ingresadosP3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_aspectos_ingresadosP3' in table 'Vw_Grupos_Notas_Ava"& _ 
                            "nce' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Grupos_Notas_Avance.total_aspectos_ingresadosP3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PctAvanceP3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Grupos_Notas_Avance.PctAvanceP3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PctAvanceP3' in table 'Vw_Grupos_Notas_Avance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Grupos_Notas_Avance.PctAvanceP3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property total_aspectos_ingresadosP4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Grupos_Notas_Avance.total_aspectos_ingresadosP4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_aspectos_ingresadosP4' in table 'Vw_Grupos_Notas_Ava"& _ 
                            "nce' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Grupos_Notas_Avance.total_aspectos_ingresadosP4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PctAvanceP4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Grupos_Notas_Avance.PctAvanceP4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PctAvanceP4' in table 'Vw_Grupos_Notas_Avance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Grupos_Notas_Avance.PctAvanceP4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property maestro_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Grupos_Notas_Avance.maestro_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'maestro_id' in table 'Vw_Grupos_Notas_Avance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Grupos_Notas_Avance.maestro_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property maestro_nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Grupos_Notas_Avance.maestro_nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'maestro_nombre' in table 'Vw_Grupos_Notas_Avance' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Grupos_Notas_Avance.maestro_nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property coordinador_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Grupos_Notas_Avance.coordinador_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'coordinador_id' in table 'Vw_Grupos_Notas_Avance' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Grupos_Notas_Avance.coordinador_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property coordinador_nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Grupos_Notas_Avance.coordinador_nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'coordinador_nombre' in table 'Vw_Grupos_Notas_Avance' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Grupos_Notas_Avance.coordinador_nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsseccionNull() As Boolean
            Return Me.IsNull(Me.tableVw_Grupos_Notas_Avance.seccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetseccionNull()
            Me(Me.tableVw_Grupos_Notas_Avance.seccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismateria_idNull() As Boolean
            Return Me.IsNull(Me.tableVw_Grupos_Notas_Avance.materia_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmateria_idNull()
            Me(Me.tableVw_Grupos_Notas_Avance.materia_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isaspectos_asignados_materiaNull() As Boolean
            Return Me.IsNull(Me.tableVw_Grupos_Notas_Avance.aspectos_asignados_materiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setaspectos_asignados_materiaNull()
            Me(Me.tableVw_Grupos_Notas_Avance.aspectos_asignados_materiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isalumnos_asignados_grupoNull() As Boolean
            Return Me.IsNull(Me.tableVw_Grupos_Notas_Avance.alumnos_asignados_grupoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setalumnos_asignados_grupoNull()
            Me(Me.tableVw_Grupos_Notas_Avance.alumnos_asignados_grupoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istotal_aspectos_esperadosNull() As Boolean
            Return Me.IsNull(Me.tableVw_Grupos_Notas_Avance.total_aspectos_esperadosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settotal_aspectos_esperadosNull()
            Me(Me.tableVw_Grupos_Notas_Avance.total_aspectos_esperadosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istotal_aspectos_ingresadosP1Null() As Boolean
            Return Me.IsNull(Me.tableVw_Grupos_Notas_Avance.total_aspectos_ingresadosP1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settotal_aspectos_ingresadosP1Null()
            Me(Me.tableVw_Grupos_Notas_Avance.total_aspectos_ingresadosP1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPctAvanceP1Null() As Boolean
            Return Me.IsNull(Me.tableVw_Grupos_Notas_Avance.PctAvanceP1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPctAvanceP1Null()
            Me(Me.tableVw_Grupos_Notas_Avance.PctAvanceP1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istotal_aspectos_ingresadosP2Null() As Boolean
            Return Me.IsNull(Me.tableVw_Grupos_Notas_Avance.total_aspectos_ingresadosP2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settotal_aspectos_ingresadosP2Null()
            Me(Me.tableVw_Grupos_Notas_Avance.total_aspectos_ingresadosP2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPctAvanceP2Null() As Boolean
            Return Me.IsNull(Me.tableVw_Grupos_Notas_Avance.PctAvanceP2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPctAvanceP2Null()
            Me(Me.tableVw_Grupos_Notas_Avance.PctAvanceP2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istotal_aspectos_ingresadosP3Null() As Boolean
            Return Me.IsNull(Me.tableVw_Grupos_Notas_Avance.total_aspectos_ingresadosP3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settotal_aspectos_ingresadosP3Null()
            Me(Me.tableVw_Grupos_Notas_Avance.total_aspectos_ingresadosP3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPctAvanceP3Null() As Boolean
            Return Me.IsNull(Me.tableVw_Grupos_Notas_Avance.PctAvanceP3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPctAvanceP3Null()
            Me(Me.tableVw_Grupos_Notas_Avance.PctAvanceP3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istotal_aspectos_ingresadosP4Null() As Boolean
            Return Me.IsNull(Me.tableVw_Grupos_Notas_Avance.total_aspectos_ingresadosP4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settotal_aspectos_ingresadosP4Null()
            Me(Me.tableVw_Grupos_Notas_Avance.total_aspectos_ingresadosP4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPctAvanceP4Null() As Boolean
            Return Me.IsNull(Me.tableVw_Grupos_Notas_Avance.PctAvanceP4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPctAvanceP4Null()
            Me(Me.tableVw_Grupos_Notas_Avance.PctAvanceP4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismaestro_idNull() As Boolean
            Return Me.IsNull(Me.tableVw_Grupos_Notas_Avance.maestro_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmaestro_idNull()
            Me(Me.tableVw_Grupos_Notas_Avance.maestro_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismaestro_nombreNull() As Boolean
            Return Me.IsNull(Me.tableVw_Grupos_Notas_Avance.maestro_nombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmaestro_nombreNull()
            Me(Me.tableVw_Grupos_Notas_Avance.maestro_nombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscoordinador_idNull() As Boolean
            Return Me.IsNull(Me.tableVw_Grupos_Notas_Avance.coordinador_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcoordinador_idNull()
            Me(Me.tableVw_Grupos_Notas_Avance.coordinador_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscoordinador_nombreNull() As Boolean
            Return Me.IsNull(Me.tableVw_Grupos_Notas_Avance.coordinador_nombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcoordinador_nombreNull()
            Me(Me.tableVw_Grupos_Notas_Avance.coordinador_nombreColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Vw_Consulta_Grupos_Materias_Aspectos_Maestros_CoordinacionRow
        Inherits Global.System.Data.DataRow
        
        Private tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion As Vw_Consulta_Grupos_Materias_Aspectos_Maestros_CoordinacionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion = CType(Me.Table,Vw_Consulta_Grupos_Materias_Aspectos_Maestros_CoordinacionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aspecto_mat_id() As Decimal
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.aspecto_mat_idColumn),Decimal)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.aspecto_mat_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property asignacion_id() As Integer
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.asignacion_idColumn),Integer)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.asignacion_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grupo_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.grupo_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grupo_id' in table 'Vw_Consulta_Grupos_Materias_Aspectos_M"& _ 
                            "aestros_Coordinacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.grupo_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grupo_dsc() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.grupo_dscColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.grupo_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aspecto_id() As Decimal
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.aspecto_idColumn),Decimal)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.aspecto_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aspecto_dsc() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.aspecto_dscColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.aspecto_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valor_zona_p1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.valor_zona_p1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valor_zona_p1' in table 'Vw_Consulta_Grupos_Materias_Aspec"& _ 
                            "tos_Maestros_Coordinacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.valor_zona_p1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valor_zona_p2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.valor_zona_p2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valor_zona_p2' in table 'Vw_Consulta_Grupos_Materias_Aspec"& _ 
                            "tos_Maestros_Coordinacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.valor_zona_p2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valor_zona_p3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.valor_zona_p3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valor_zona_p3' in table 'Vw_Consulta_Grupos_Materias_Aspec"& _ 
                            "tos_Maestros_Coordinacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.valor_zona_p3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valor_zona_p4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.valor_zona_p4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valor_zona_p4' in table 'Vw_Consulta_Grupos_Materias_Aspec"& _ 
                            "tos_Maestros_Coordinacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.valor_zona_p4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property estatus_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.estatus_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'estatus_id' in table 'Vw_Consulta_Grupos_Materias_Aspectos"& _ 
                            "_Maestros_Coordinacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.estatus_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property estatus_dsc() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.estatus_dscColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.estatus_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ciclo_id() As Short
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.ciclo_idColumn),Short)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.ciclo_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ciclo_dsc() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.ciclo_dscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ciclo_dsc' in table 'Vw_Consulta_Grupos_Materias_Aspectos_"& _ 
                            "Maestros_Coordinacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.ciclo_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property colegio_id() As Short
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.colegio_idColumn),Short)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.colegio_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property materia_id() As Integer
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.materia_idColumn),Integer)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.materia_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property materia_dsc() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.materia_dscColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.materia_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property maestro_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.maestro_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'maestro_id' in table 'Vw_Consulta_Grupos_Materias_Aspectos"& _ 
                            "_Maestros_Coordinacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.maestro_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property maestro_nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.maestro_nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'maestro_nombre' in table 'Vw_Consulta_Grupos_Materias_Aspe"& _ 
                            "ctos_Maestros_Coordinacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.maestro_nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property seccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.seccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'seccion' in table 'Vw_Consulta_Grupos_Materias_Aspectos_Ma"& _ 
                            "estros_Coordinacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.seccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property coordinador_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.coordinador_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'coordinador_id' in table 'Vw_Consulta_Grupos_Materias_Aspe"& _ 
                            "ctos_Maestros_Coordinacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.coordinador_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isgrupo_idNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.grupo_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setgrupo_idNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.grupo_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isvalor_zona_p1Null() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.valor_zona_p1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setvalor_zona_p1Null()
            Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.valor_zona_p1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isvalor_zona_p2Null() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.valor_zona_p2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setvalor_zona_p2Null()
            Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.valor_zona_p2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isvalor_zona_p3Null() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.valor_zona_p3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setvalor_zona_p3Null()
            Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.valor_zona_p3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isvalor_zona_p4Null() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.valor_zona_p4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setvalor_zona_p4Null()
            Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.valor_zona_p4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isestatus_idNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.estatus_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setestatus_idNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.estatus_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isciclo_dscNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.ciclo_dscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setciclo_dscNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.ciclo_dscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismaestro_idNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.maestro_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmaestro_idNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.maestro_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismaestro_nombreNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.maestro_nombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmaestro_nombreNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.maestro_nombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsseccionNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.seccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetseccionNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.seccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscoordinador_idNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.coordinador_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcoordinador_idNull()
            Me(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.coordinador_idColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Vw_Consulta_Grupos_Planes_PagoRow
        Inherits Global.System.Data.DataRow
        
        Private tableVw_Consulta_Grupos_Planes_Pago As Vw_Consulta_Grupos_Planes_PagoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVw_Consulta_Grupos_Planes_Pago = CType(Me.Table,Vw_Consulta_Grupos_Planes_PagoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ciclo_dsc() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Planes_Pago.ciclo_dscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ciclo_dsc' in table 'Vw_Consulta_Grupos_Planes_Pago' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Planes_Pago.ciclo_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ciclo_id() As Short
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Planes_Pago.ciclo_idColumn),Short)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Planes_Pago.ciclo_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property plan_pago_id() As Decimal
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Planes_Pago.plan_pago_idColumn),Decimal)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Planes_Pago.plan_pago_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property plan_pago_dsc() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Planes_Pago.plan_pago_dscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plan_pago_dsc' in table 'Vw_Consulta_Grupos_Planes_Pago' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Planes_Pago.plan_pago_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grupo_id() As Integer
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Planes_Pago.grupo_idColumn),Integer)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Planes_Pago.grupo_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grupo_dsc() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Planes_Pago.grupo_dscColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Planes_Pago.grupo_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property concepto_id() As Integer
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Planes_Pago.concepto_idColumn),Integer)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Planes_Pago.concepto_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property monto() As Decimal
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Planes_Pago.montoColumn),Decimal)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Planes_Pago.montoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fecha_inicio() As Date
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Planes_Pago.fecha_inicioColumn),Date)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Planes_Pago.fecha_inicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fecha_vencimiento() As Date
            Get
                Return CType(Me(Me.tableVw_Consulta_Grupos_Planes_Pago.fecha_vencimientoColumn),Date)
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Planes_Pago.fecha_vencimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property concepto_dsc() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos_Planes_Pago.concepto_dscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'concepto_dsc' in table 'Vw_Consulta_Grupos_Planes_Pago' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos_Planes_Pago.concepto_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isciclo_dscNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Planes_Pago.ciclo_dscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setciclo_dscNull()
            Me(Me.tableVw_Consulta_Grupos_Planes_Pago.ciclo_dscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isplan_pago_dscNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Planes_Pago.plan_pago_dscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setplan_pago_dscNull()
            Me(Me.tableVw_Consulta_Grupos_Planes_Pago.plan_pago_dscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isconcepto_dscNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos_Planes_Pago.concepto_dscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setconcepto_dscNull()
            Me(Me.tableVw_Consulta_Grupos_Planes_Pago.concepto_dscColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Vw_Consulta_Alumnos_DistinctRow
        Inherits Global.System.Data.DataRow
        
        Private tableVw_Consulta_Alumnos_Distinct As Vw_Consulta_Alumnos_DistinctDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVw_Consulta_Alumnos_Distinct = CType(Me.Table,Vw_Consulta_Alumnos_DistinctDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property alumno_id() As Integer
            Get
                Return CType(Me(Me.tableVw_Consulta_Alumnos_Distinct.alumno_idColumn),Integer)
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Distinct.alumno_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codigo_alterno() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos_Distinct.codigo_alternoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigo_alterno' in table 'Vw_Consulta_Alumnos_Distinct' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Distinct.codigo_alternoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property alumno_nombres() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Alumnos_Distinct.alumno_nombresColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Distinct.alumno_nombresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property alumno_apellidos() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Alumnos_Distinct.alumno_apellidosColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos_Distinct.alumno_apellidosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscodigo_alternoNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos_Distinct.codigo_alternoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcodigo_alternoNull()
            Me(Me.tableVw_Consulta_Alumnos_Distinct.codigo_alternoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class Vw_Consulta_AlumnosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Vw_Consulta_AlumnosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Vw_Consulta_AlumnosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Vw_Consulta_AlumnosRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class Vw_Consulta_FamiliasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Vw_Consulta_FamiliasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Vw_Consulta_FamiliasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Vw_Consulta_FamiliasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class Vw_Consulta_InscripcionesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Vw_Consulta_InscripcionesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Vw_Consulta_InscripcionesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Vw_Consulta_InscripcionesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class Vw_Consulta_GruposRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Vw_Consulta_GruposRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Vw_Consulta_GruposRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Vw_Consulta_GruposRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class Vw_Consulta_Cuenta_Por_CobrarRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Vw_Consulta_Cuenta_Por_CobrarRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Vw_Consulta_Cuenta_Por_CobrarRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Vw_Consulta_Cuenta_Por_CobrarRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class Vw_Consulta_Cambios_GrupoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Vw_Consulta_Cambios_GrupoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Vw_Consulta_Cambios_GrupoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Vw_Consulta_Cambios_GrupoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class Vw_Consulta_Grupos_MateriasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Vw_Consulta_Grupos_MateriasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Vw_Consulta_Grupos_MateriasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Vw_Consulta_Grupos_MateriasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class Vw_Consulta_UsuariosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Vw_Consulta_UsuariosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Vw_Consulta_UsuariosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Vw_Consulta_UsuariosRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class Vw_Consulta_Grupos_Materias_SeccionesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Vw_Consulta_Grupos_Materias_SeccionesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Vw_Consulta_Grupos_Materias_SeccionesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Vw_Consulta_Grupos_Materias_SeccionesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class Vw_Consulta_Grupos_Materias_MaestrosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Vw_Consulta_Grupos_Materias_MaestrosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Vw_Consulta_Grupos_Materias_MaestrosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Vw_Consulta_Grupos_Materias_MaestrosRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class Vw_Consulta_Grupos_Materias_AspectosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Vw_Consulta_Grupos_Materias_AspectosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Vw_Consulta_Grupos_Materias_AspectosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Vw_Consulta_Grupos_Materias_AspectosRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class Vw_Consulta_Grupos_Materias_Aspectos_MaestrosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Vw_Consulta_Grupos_Materias_Aspectos_MaestrosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Vw_Consulta_Grupos_Materias_Aspectos_MaestrosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Vw_Consulta_Grupos_Materias_Aspectos_MaestrosRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class Vw_Consulta_Alumnos_InscripcionesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Vw_Consulta_Alumnos_InscripcionesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Vw_Consulta_Alumnos_InscripcionesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Vw_Consulta_Alumnos_InscripcionesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class Vw_Consulta_Alumnos_Notas_AspectoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Vw_Consulta_Alumnos_Notas_AspectoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Vw_Consulta_Alumnos_Notas_AspectoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Vw_Consulta_Alumnos_Notas_AspectoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class Vw_Consulta_Alumnos_Notas_MateriaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Vw_Consulta_Alumnos_Notas_MateriaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Vw_Consulta_Alumnos_Notas_MateriaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Vw_Consulta_Alumnos_Notas_MateriaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class Vw_Grupos_Notas_AvanceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Vw_Grupos_Notas_AvanceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Vw_Grupos_Notas_AvanceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Vw_Grupos_Notas_AvanceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public Class Vw_Consulta_Grupos_Materias_Aspectos_Maestros_CoordinacionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Vw_Consulta_Grupos_Materias_Aspectos_Maestros_CoordinacionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Vw_Consulta_Grupos_Materias_Aspectos_Maestros_CoordinacionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Vw_Consulta_Grupos_Materias_Aspectos_Maestros_CoordinacionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class Vw_Consulta_Grupos_Planes_PagoRowChangeEvent
        Inherits Global.System.EventArgs
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Vw_Consulta_Grupos_Planes_PagoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
End Class
