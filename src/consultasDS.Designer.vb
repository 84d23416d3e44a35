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
