Option Strict Off
Option Explicit On

Partial Public Class consultasDS
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub Vw_Consulta_Grupos_Planes_PagoRowChangeEventHandler(ByVal sender As Object, ByVal e As Vw_Consulta_Grupos_Planes_PagoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub Vw_Consulta_Cambios_GrupoRowChangeEventHandler(ByVal sender As Object, ByVal e As Vw_Consulta_Cambios_GrupoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub Vw_Consulta_Grupos_Materias_Aspectos_MaestrosRowChangeEventHandler(ByVal sender As Object, ByVal e As Vw_Consulta_Grupos_Materias_Aspectos_MaestrosRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub Vw_Consulta_Grupos_Materias_Aspectos_Maestros_CoordinacionRowChangeEventHandler(ByVal sender As Object, ByVal e As Vw_Consulta_Grupos_Materias_Aspectos_Maestros_CoordinacionRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub Vw_Consulta_Alumnos_Notas_AspectoRowChangeEventHandler(ByVal sender As Object, ByVal e As Vw_Consulta_Alumnos_Notas_AspectoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub Vw_Consulta_Grupos_Materias_AspectosRowChangeEventHandler(ByVal sender As Object, ByVal e As Vw_Consulta_Grupos_Materias_AspectosRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub Vw_Consulta_GruposRowChangeEventHandler(ByVal sender As Object, ByVal e As Vw_Consulta_GruposRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub Vw_Consulta_InscripcionesRowChangeEventHandler(ByVal sender As Object, ByVal e As Vw_Consulta_InscripcionesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub Vw_Consulta_AlumnosRowChangeEventHandler(ByVal sender As Object, ByVal e As Vw_Consulta_AlumnosRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub Vw_Consulta_Grupos_MateriasRowChangeEventHandler(ByVal sender As Object, ByVal e As Vw_Consulta_Grupos_MateriasRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub Vw_Consulta_Grupos_Materias_SeccionesRowChangeEventHandler(ByVal sender As Object, ByVal e As Vw_Consulta_Grupos_Materias_SeccionesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub Vw_Consulta_Grupos_Materias_MaestrosRowChangeEventHandler(ByVal sender As Object, ByVal e As Vw_Consulta_Grupos_Materias_MaestrosRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub Vw_Consulta_Cuenta_Por_CobrarRowChangeEventHandler(ByVal sender As Object, ByVal e As Vw_Consulta_Cuenta_Por_CobrarRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub Vw_Consulta_FamiliasRowChangeEventHandler(ByVal sender As Object, ByVal e As Vw_Consulta_FamiliasRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub Vw_Grupos_Notas_AvanceRowChangeEventHandler(ByVal sender As Object, ByVal e As Vw_Grupos_Notas_AvanceRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub Vw_Consulta_Alumnos_Notas_MateriaRowChangeEventHandler(ByVal sender As Object, ByVal e As Vw_Consulta_Alumnos_Notas_MateriaRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub Vw_Consulta_UsuariosRowChangeEventHandler(ByVal sender As Object, ByVal e As Vw_Consulta_UsuariosRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub Vw_Consulta_Alumnos_InscripcionesRowChangeEventHandler(ByVal sender As Object, ByVal e As Vw_Consulta_Alumnos_InscripcionesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub Vw_Consulta_Alumnos_DistinctRowChangeEventHandler(ByVal sender As Object, ByVal e As Vw_Consulta_Alumnos_DistinctRowChangeEvent)
    
    Partial Public Class Vw_Consulta_Grupos_Planes_PagoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Vw_Consulta_Grupos_Planes_PagoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Row() As Vw_Consulta_Grupos_Planes_PagoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Class Vw_Consulta_Alumnos_DistinctRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Vw_Consulta_Alumnos_DistinctRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New(ByVal row As Vw_Consulta_Alumnos_DistinctRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Row() As Vw_Consulta_Alumnos_DistinctRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

Namespace consultasDSTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class Vw_Consulta_AlumnosTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Vw_Consulta_Alumnos"
            tableMapping.ColumnMappings.Add("alumno_id", "alumno_id")
            tableMapping.ColumnMappings.Add("Grupo_Ciclo_Activo", "Grupo_Ciclo_Activo")
            tableMapping.ColumnMappings.Add("Seccion_Ciclo_Activo", "Seccion_Ciclo_Activo")
            tableMapping.ColumnMappings.Add("alumno_apellidos", "alumno_apellidos")
            tableMapping.ColumnMappings.Add("alumno_nombres", "alumno_nombres")
            tableMapping.ColumnMappings.Add("cod_alumno", "cod_alumno")
            tableMapping.ColumnMappings.Add("cod_fam", "cod_fam")
            tableMapping.ColumnMappings.Add("Nombre_Padre", "Nombre_Padre")
            tableMapping.ColumnMappings.Add("Celular_Padre", "Celular_Padre")
            tableMapping.ColumnMappings.Add("Nombre_Madre", "Nombre_Madre")
            tableMapping.ColumnMappings.Add("Celular_Madre", "Celular_Madre")
            tableMapping.ColumnMappings.Add("Nombre_Encargado", "Nombre_Encargado")
            tableMapping.ColumnMappings.Add("Celular_Encargado", "Celular_Encargado")
            tableMapping.ColumnMappings.Add("ciclo_dsc", "ciclo_dsc")
            tableMapping.ColumnMappings.Add("ciclo_id", "ciclo_id")
            tableMapping.ColumnMappings.Add("madre_email", "madre_email")
            tableMapping.ColumnMappings.Add("padre_email", "padre_email")
            tableMapping.ColumnMappings.Add("encargado_email", "encargado_email")
            tableMapping.ColumnMappings.Add("alumno_fecha_nac", "alumno_fecha_nac")
            tableMapping.ColumnMappings.Add("modalidad_dsc", "modalidad_dsc")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.garsaza.My.MySettings.Default.garsazaCS
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        alumno_id, Grupo_Ciclo_Activo, Seccion_Ciclo_Activo, alumno_apellidos, " & _
                "alumno_nombres, cod_alumno, cod_fam, Nombre_Padre, Celular_Padre, Nombre_Madre, " & _
                "Celular_Madre, Nombre_Encargado, Celular_Encargado, " & ChrW(13) & ChrW(10) & "                         ciclo_dsc, ciclo_id, madr" & _
                "e_email, padre_email, encargado_email, alumno_fecha_nac, modalidad_dsc" & ChrW(13) & ChrW(10) & "FROM            Vw_Consulta_Alu" & _
                "mnos" & ChrW(13) & ChrW(10) & "ORDER BY alumno_apellidos"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT Celular_Encargado, Celular_Madre, Celular_Padre, Grupo_Ciclo_Activo, Nombr"& _ 
                "e_Encargado, Nombre_Madre, Nombre_Padre, Seccion_Ciclo_Activo, alumno_apellidos, "& _ 
                "alumno_fecha_nac, alumno_id, alumno_nombres, ciclo_dsc, ciclo_id, cod_alumno, co"& _ 
                "d_fam, encargado_email, madre_email, modalidad_dsc, padre_email FROM Vw_Consulta"& _ 
                "_Alumnos WHERE (ISNULL(ciclo_id, 0) = 0) ORDER BY alumno_apellidos"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT Celular_Encargado, Celular_Madre, Celular_Padre, Grupo_Ciclo_Activo, Nombr"& _ 
                "e_Encargado, Nombre_Madre, Nombre_Padre, Seccion_Ciclo_Activo, alumno_apellidos, "& _ 
                "alumno_fecha_nac, alumno_id, alumno_nombres, ciclo_dsc, ciclo_id, cod_alumno, co"& _ 
                "d_fam, encargado_email, madre_email, modalidad_dsc, padre_email FROM Vw_Consulta"& _ 
                "_Alumnos WHERE (ciclo_id = @ciclo_id) ORDER BY alumno_apellidos"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ciclo_id", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "ciclo_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As consultasDS.Vw_Consulta_AlumnosDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As consultasDS.Vw_Consulta_AlumnosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As consultasDS.Vw_Consulta_AlumnosDataTable = New consultasDS.Vw_Consulta_AlumnosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAlumnosSinCiclo(ByVal dataTable As consultasDS.Vw_Consulta_AlumnosDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAlumnosSinCiclo() As consultasDS.Vw_Consulta_AlumnosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Dim dataTable As consultasDS.Vw_Consulta_AlumnosDataTable = New consultasDS.Vw_Consulta_AlumnosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCiclo(ByVal dataTable As consultasDS.Vw_Consulta_AlumnosDataTable, ByVal ciclo_id As Global.System.Nullable(Of Short)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (ciclo_id.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ciclo_id.Value,Short)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByCiclo(ByVal ciclo_id As Global.System.Nullable(Of Short)) As consultasDS.Vw_Consulta_AlumnosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (ciclo_id.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ciclo_id.Value,Short)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As consultasDS.Vw_Consulta_AlumnosDataTable = New consultasDS.Vw_Consulta_AlumnosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
