Option Strict Off
Option Explicit On

Partial Public Class consultasDS
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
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
        Me.tableVw_Consulta_Alumnos = CType(MyBase.Tables("Vw_Consulta_Alumnos"),Vw_Consulta_AlumnosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVw_Consulta_Alumnos) Is Nothing) Then
                Me.tableVw_Consulta_Alumnos.InitVars
            End If
        End If
        Me.tableVw_Consulta_Familias = CType(MyBase.Tables("Vw_Consulta_Familias"),Vw_Consulta_FamiliasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVw_Consulta_Familias) Is Nothing) Then
                Me.tableVw_Consulta_Familias.InitVars
            End If
        End If
        Me.tableVw_Consulta_Inscripciones = CType(MyBase.Tables("Vw_Consulta_Inscripciones"),Vw_Consulta_InscripcionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVw_Consulta_Inscripciones) Is Nothing) Then
                Me.tableVw_Consulta_Inscripciones.InitVars
            End If
        End If
        Me.tableVw_Consulta_Grupos = CType(MyBase.Tables("Vw_Consulta_Grupos"),Vw_Consulta_GruposDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVw_Consulta_Grupos) Is Nothing) Then
                Me.tableVw_Consulta_Grupos.InitVars
            End If
        End If
        Me.tableVw_Consulta_Cuenta_Por_Cobrar = CType(MyBase.Tables("Vw_Consulta_Cuenta_Por_Cobrar"),Vw_Consulta_Cuenta_Por_CobrarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVw_Consulta_Cuenta_Por_Cobrar) Is Nothing) Then
                Me.tableVw_Consulta_Cuenta_Por_Cobrar.InitVars
            End If
        End If
        Me.tableVw_Consulta_Cambios_Grupo = CType(MyBase.Tables("Vw_Consulta_Cambios_Grupo"),Vw_Consulta_Cambios_GrupoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVw_Consulta_Cambios_Grupo) Is Nothing) Then
                Me.tableVw_Consulta_Cambios_Grupo.InitVars
            End If
        End If
        Me.tableVw_Consulta_Grupos_Materias = CType(MyBase.Tables("Vw_Consulta_Grupos_Materias"),Vw_Consulta_Grupos_MateriasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVw_Consulta_Grupos_Materias) Is Nothing) Then
                Me.tableVw_Consulta_Grupos_Materias.InitVars
            End If
        End If
        Me.tableVw_Consulta_Usuarios = CType(MyBase.Tables("Vw_Consulta_Usuarios"),Vw_Consulta_UsuariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVw_Consulta_Usuarios) Is Nothing) Then
                Me.tableVw_Consulta_Usuarios.InitVars
            End If
        End If
        Me.tableVw_Consulta_Grupos_Materias_Secciones = CType(MyBase.Tables("Vw_Consulta_Grupos_Materias_Secciones"),Vw_Consulta_Grupos_Materias_SeccionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVw_Consulta_Grupos_Materias_Secciones) Is Nothing) Then
                Me.tableVw_Consulta_Grupos_Materias_Secciones.InitVars
            End If
        End If
        Me.tableVw_Consulta_Grupos_Materias_Maestros = CType(MyBase.Tables("Vw_Consulta_Grupos_Materias_Maestros"),Vw_Consulta_Grupos_Materias_MaestrosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVw_Consulta_Grupos_Materias_Maestros) Is Nothing) Then
                Me.tableVw_Consulta_Grupos_Materias_Maestros.InitVars
            End If
        End If
        Me.tableVw_Consulta_Grupos_Materias_Aspectos = CType(MyBase.Tables("Vw_Consulta_Grupos_Materias_Aspectos"),Vw_Consulta_Grupos_Materias_AspectosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVw_Consulta_Grupos_Materias_Aspectos) Is Nothing) Then
                Me.tableVw_Consulta_Grupos_Materias_Aspectos.InitVars
            End If
        End If
        Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros = CType(MyBase.Tables("Vw_Consulta_Grupos_Materias_Aspectos_Maestros"),Vw_Consulta_Grupos_Materias_Aspectos_MaestrosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros) Is Nothing) Then
                Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros.InitVars
            End If
        End If
        Me.tableVw_Consulta_Alumnos_Inscripciones = CType(MyBase.Tables("Vw_Consulta_Alumnos_Inscripciones"),Vw_Consulta_Alumnos_InscripcionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVw_Consulta_Alumnos_Inscripciones) Is Nothing) Then
                Me.tableVw_Consulta_Alumnos_Inscripciones.InitVars
            End If
        End If
        Me.tableVw_Consulta_Alumnos_Notas_Aspecto = CType(MyBase.Tables("Vw_Consulta_Alumnos_Notas_Aspecto"),Vw_Consulta_Alumnos_Notas_AspectoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVw_Consulta_Alumnos_Notas_Aspecto) Is Nothing) Then
                Me.tableVw_Consulta_Alumnos_Notas_Aspecto.InitVars
            End If
        End If
        Me.tableVw_Consulta_Alumnos_Notas_Materia = CType(MyBase.Tables("Vw_Consulta_Alumnos_Notas_Materia"),Vw_Consulta_Alumnos_Notas_MateriaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVw_Consulta_Alumnos_Notas_Materia) Is Nothing) Then
                Me.tableVw_Consulta_Alumnos_Notas_Materia.InitVars
            End If
        End If
        Me.tableVw_Grupos_Notas_Avance = CType(MyBase.Tables("Vw_Grupos_Notas_Avance"),Vw_Grupos_Notas_AvanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVw_Grupos_Notas_Avance) Is Nothing) Then
                Me.tableVw_Grupos_Notas_Avance.InitVars
            End If
        End If
        Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion = CType(MyBase.Tables("Vw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion"),Vw_Consulta_Grupos_Materias_Aspectos_Maestros_CoordinacionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion) Is Nothing) Then
                Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion.InitVars
            End If
        End If
        Me.tableVw_Consulta_Grupos_Planes_Pago = CType(MyBase.Tables("Vw_Consulta_Grupos_Planes_Pago"),Vw_Consulta_Grupos_Planes_PagoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVw_Consulta_Grupos_Planes_Pago) Is Nothing) Then
                Me.tableVw_Consulta_Grupos_Planes_Pago.InitVars
            End If
        End If
        Me.tableVw_Consulta_Alumnos_Distinct = CType(MyBase.Tables("Vw_Consulta_Alumnos_Distinct"),Vw_Consulta_Alumnos_DistinctDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVw_Consulta_Alumnos_Distinct) Is Nothing) Then
                Me.tableVw_Consulta_Alumnos_Distinct.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "consultasDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/consultasDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableVw_Consulta_Alumnos = New Vw_Consulta_AlumnosDataTable()
        MyBase.Tables.Add(Me.tableVw_Consulta_Alumnos)
        Me.tableVw_Consulta_Familias = New Vw_Consulta_FamiliasDataTable()
        MyBase.Tables.Add(Me.tableVw_Consulta_Familias)
        Me.tableVw_Consulta_Inscripciones = New Vw_Consulta_InscripcionesDataTable()
        MyBase.Tables.Add(Me.tableVw_Consulta_Inscripciones)
        Me.tableVw_Consulta_Grupos = New Vw_Consulta_GruposDataTable()
        MyBase.Tables.Add(Me.tableVw_Consulta_Grupos)
        Me.tableVw_Consulta_Cuenta_Por_Cobrar = New Vw_Consulta_Cuenta_Por_CobrarDataTable()
        MyBase.Tables.Add(Me.tableVw_Consulta_Cuenta_Por_Cobrar)
        Me.tableVw_Consulta_Cambios_Grupo = New Vw_Consulta_Cambios_GrupoDataTable()
        MyBase.Tables.Add(Me.tableVw_Consulta_Cambios_Grupo)
        Me.tableVw_Consulta_Grupos_Materias = New Vw_Consulta_Grupos_MateriasDataTable()
        MyBase.Tables.Add(Me.tableVw_Consulta_Grupos_Materias)
        Me.tableVw_Consulta_Usuarios = New Vw_Consulta_UsuariosDataTable()
        MyBase.Tables.Add(Me.tableVw_Consulta_Usuarios)
        Me.tableVw_Consulta_Grupos_Materias_Secciones = New Vw_Consulta_Grupos_Materias_SeccionesDataTable()
        MyBase.Tables.Add(Me.tableVw_Consulta_Grupos_Materias_Secciones)
        Me.tableVw_Consulta_Grupos_Materias_Maestros = New Vw_Consulta_Grupos_Materias_MaestrosDataTable()
        MyBase.Tables.Add(Me.tableVw_Consulta_Grupos_Materias_Maestros)
        Me.tableVw_Consulta_Grupos_Materias_Aspectos = New Vw_Consulta_Grupos_Materias_AspectosDataTable()
        MyBase.Tables.Add(Me.tableVw_Consulta_Grupos_Materias_Aspectos)
        Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros = New Vw_Consulta_Grupos_Materias_Aspectos_MaestrosDataTable()
        MyBase.Tables.Add(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros)
        Me.tableVw_Consulta_Alumnos_Inscripciones = New Vw_Consulta_Alumnos_InscripcionesDataTable()
        MyBase.Tables.Add(Me.tableVw_Consulta_Alumnos_Inscripciones)
        Me.tableVw_Consulta_Alumnos_Notas_Aspecto = New Vw_Consulta_Alumnos_Notas_AspectoDataTable()
        MyBase.Tables.Add(Me.tableVw_Consulta_Alumnos_Notas_Aspecto)
        Me.tableVw_Consulta_Alumnos_Notas_Materia = New Vw_Consulta_Alumnos_Notas_MateriaDataTable()
        MyBase.Tables.Add(Me.tableVw_Consulta_Alumnos_Notas_Materia)
        Me.tableVw_Grupos_Notas_Avance = New Vw_Grupos_Notas_AvanceDataTable()
        MyBase.Tables.Add(Me.tableVw_Grupos_Notas_Avance)
        Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion = New Vw_Consulta_Grupos_Materias_Aspectos_Maestros_CoordinacionDataTable()
        MyBase.Tables.Add(Me.tableVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion)
        Me.tableVw_Consulta_Grupos_Planes_Pago = New Vw_Consulta_Grupos_Planes_PagoDataTable()
        MyBase.Tables.Add(Me.tableVw_Consulta_Grupos_Planes_Pago)
        Me.tableVw_Consulta_Alumnos_Distinct = New Vw_Consulta_Alumnos_DistinctDataTable()
        MyBase.Tables.Add(Me.tableVw_Consulta_Alumnos_Distinct)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVw_Consulta_Alumnos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVw_Consulta_Familias() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVw_Consulta_Inscripciones() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVw_Consulta_Grupos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVw_Consulta_Cuenta_Por_Cobrar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVw_Consulta_Cambios_Grupo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVw_Consulta_Grupos_Materias() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVw_Consulta_Usuarios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVw_Consulta_Grupos_Materias_Secciones() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVw_Consulta_Grupos_Materias_Maestros() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVw_Consulta_Grupos_Materias_Aspectos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVw_Consulta_Grupos_Materias_Aspectos_Maestros() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVw_Consulta_Alumnos_Inscripciones() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVw_Consulta_Alumnos_Notas_Aspecto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVw_Consulta_Alumnos_Notas_Materia() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVw_Grupos_Notas_Avance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVw_Consulta_Grupos_Planes_Pago() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVw_Consulta_Alumnos_Distinct() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As consultasDS = New consultasDS()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Vw_Consulta_AlumnosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Vw_Consulta_AlumnosRow)
        
    End Class
    
End Class
