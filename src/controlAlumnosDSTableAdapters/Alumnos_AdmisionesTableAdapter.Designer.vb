Option Strict Off
Option Explicit On

Namespace controlAlumnosDSTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Alumnos_AdmisionesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Alumnos_Admisiones"
            tableMapping.ColumnMappings.Add("admision_id", "admision_id")
            tableMapping.ColumnMappings.Add("fecha_inicio", "fecha_inicio")
            tableMapping.ColumnMappings.Add("paso_1_padre_nombre", "paso_1_padre_nombre")
            tableMapping.ColumnMappings.Add("paso_1_padre_dpi", "paso_1_padre_dpi")
            tableMapping.ColumnMappings.Add("paso_1_padre_email", "paso_1_padre_email")
            tableMapping.ColumnMappings.Add("paso_1_padre_telefono", "paso_1_padre_telefono")
            tableMapping.ColumnMappings.Add("paso_1_madre_nombre", "paso_1_madre_nombre")
            tableMapping.ColumnMappings.Add("paso_1_madre_dpi", "paso_1_madre_dpi")
            tableMapping.ColumnMappings.Add("paso_1_madre_email", "paso_1_madre_email")
            tableMapping.ColumnMappings.Add("paso_1_madre_telefono", "paso_1_madre_telefono")
            tableMapping.ColumnMappings.Add("paso_1_encargado_nombre", "paso_1_encargado_nombre")
            tableMapping.ColumnMappings.Add("paso_1_encargado_dpi", "paso_1_encargado_dpi")
            tableMapping.ColumnMappings.Add("paso_1_encargado_email", "paso_1_encargado_email")
            tableMapping.ColumnMappings.Add("paso_1_encargado_telefono", "paso_1_encargado_telefono")
            tableMapping.ColumnMappings.Add("paso_1_alumno_nombre", "paso_1_alumno_nombre")
            tableMapping.ColumnMappings.Add("paso_1_alumno_fecha_nac", "paso_1_alumno_fecha_nac")
            tableMapping.ColumnMappings.Add("paso_1_alumno_grado", "paso_1_alumno_grado")
            tableMapping.ColumnMappings.Add("paso_1_alumno_colegio", "paso_1_alumno_colegio")
            tableMapping.ColumnMappings.Add("paso_1_como_se_entero", "paso_1_como_se_entero")
            tableMapping.ColumnMappings.Add("paso_1_otros_comentarios", "paso_1_otros_comentarios")
            tableMapping.ColumnMappings.Add("paso_1_fecha_asignada_reunion", "paso_1_fecha_asignada_reunion")
            tableMapping.ColumnMappings.Add("paso_1_forma_reunion", "paso_1_forma_reunion")
            tableMapping.ColumnMappings.Add("paso_2_observaciones_reunion", "paso_2_observaciones_reunion")
            tableMapping.ColumnMappings.Add("paso_2_entrega_info_fecha", "paso_2_entrega_info_fecha")
            tableMapping.ColumnMappings.Add("paso_2_cuotas", "paso_2_cuotas")
            tableMapping.ColumnMappings.Add("paso_2_hoja_solicitud", "paso_2_hoja_solicitud")
            tableMapping.ColumnMappings.Add("paso_2_formulario_desarrollo", "paso_2_formulario_desarrollo")
            tableMapping.ColumnMappings.Add("paso_2_formulario_referencias", "paso_2_formulario_referencias")
            tableMapping.ColumnMappings.Add("paso_2_entrega_requisitos_fecha", "paso_2_entrega_requisitos_fecha")
            tableMapping.ColumnMappings.Add("paso_2_formulario_desarrollo_2", "paso_2_formulario_desarrollo_2")
            tableMapping.ColumnMappings.Add("paso_2_formulario_referencias_2", "paso_2_formulario_referencias_2")
            tableMapping.ColumnMappings.Add("paso_2_hoja_solicitud_llena", "paso_2_hoja_solicitud_llena")
            tableMapping.ColumnMappings.Add("paso_2_certificado_nac", "paso_2_certificado_nac")
            tableMapping.ColumnMappings.Add("paso_2_numero_recibo", "paso_2_numero_recibo")
            tableMapping.ColumnMappings.Add("paso_2_monto_recibo", "paso_2_monto_recibo")
            tableMapping.ColumnMappings.Add("paso_2_fecha_recibo", "paso_2_fecha_recibo")
            tableMapping.ColumnMappings.Add("paso_2_fecha_examen", "paso_2_fecha_examen")
            tableMapping.ColumnMappings.Add("paso_2_notas", "paso_2_notas")
            tableMapping.ColumnMappings.Add("paso_3_resultados_pruebas", "paso_3_resultados_pruebas")
            tableMapping.ColumnMappings.Add("paso_3_dpi_padre", "paso_3_dpi_padre")
            tableMapping.ColumnMappings.Add("paso_3_dpi_madre", "paso_3_dpi_madre")
            tableMapping.ColumnMappings.Add("paso_3_dpi_encargado", "paso_3_dpi_encargado")
            tableMapping.ColumnMappings.Add("paso_3_certificado_nac", "paso_3_certificado_nac")
            tableMapping.ColumnMappings.Add("paso_3_certificado_med", "paso_3_certificado_med")
            tableMapping.ColumnMappings.Add("paso_3_informe_califica", "paso_3_informe_califica")
            tableMapping.ColumnMappings.Add("paso_3_solvencia_colegio", "paso_3_solvencia_colegio")
            tableMapping.ColumnMappings.Add("paso_3_fotografia", "paso_3_fotografia")
            tableMapping.ColumnMappings.Add("paso_3_informe_conducta", "paso_3_informe_conducta")
            tableMapping.ColumnMappings.Add("paso_3_observaciones", "paso_3_observaciones")
            tableMapping.ColumnMappings.Add("paso_4_aceptado", "paso_4_aceptado")
            tableMapping.ColumnMappings.Add("paso_4_fecha_notificacion", "paso_4_fecha_notificacion")
            tableMapping.ColumnMappings.Add("paso_4_fecha_entrevista", "paso_4_fecha_entrevista")
            tableMapping.ColumnMappings.Add("paso_4_persona_atendera", "paso_4_persona_atendera")
            tableMapping.ColumnMappings.Add("paso_4_observaciones", "paso_4_observaciones")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.garsaza.My.MySettings.Default.garsazaCS
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Alumnos_Admisiones.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Alumnos_Admisiones"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As controlAlumnosDS.Alumnos_AdmisionesDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As controlAlumnosDS.Alumnos_AdmisionesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As controlAlumnosDS.Alumnos_AdmisionesDataTable = New controlAlumnosDS.Alumnos_AdmisionesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
