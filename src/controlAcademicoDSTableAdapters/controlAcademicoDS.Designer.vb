Namespace controlAcademicoDSTableAdapters
    
    Partial Public Class Alumnos_NotasTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal aspecto_mat_id As Global.System.Nullable(Of Decimal),  _
                    ByVal inscripcion_id As Global.System.Nullable(Of Decimal),  _
                    ByVal P1_N1 As Global.System.Nullable(Of Decimal),  _
                    ByVal P1_N2 As Global.System.Nullable(Of Decimal),  _
                    ByVal P1_N3 As Global.System.Nullable(Of Decimal),  _
                    ByVal P1_N4 As Global.System.Nullable(Of Decimal),  _
                    ByVal P1_N5 As Global.System.Nullable(Of Decimal),  _
                    ByVal P1_N6 As Global.System.Nullable(Of Decimal),  _
                    ByVal P1_N7 As Global.System.Nullable(Of Decimal),  _
                    ByVal P1_N8 As Global.System.Nullable(Of Decimal),  _
                    ByVal P1_N9 As Global.System.Nullable(Of Decimal),  _
                    ByVal P1_N10 As Global.System.Nullable(Of Decimal),  _
                    ByVal P1_Observaciones As String,  _
                    ByVal P2_N1 As Global.System.Nullable(Of Decimal),  _
                    ByVal P2_N2 As Global.System.Nullable(Of Decimal),  _
                    ByVal P2_N3 As Global.System.Nullable(Of Decimal),  _
                    ByVal P2_N4 As Global.System.Nullable(Of Decimal),  _
                    ByVal P2_N5 As Global.System.Nullable(Of Decimal),  _
                    ByVal P2_N6 As Global.System.Nullable(Of Decimal),  _
                    ByVal P2_N7 As Global.System.Nullable(Of Decimal),  _
                    ByVal P2_N8 As Global.System.Nullable(Of Decimal),  _
                    ByVal P2_N9 As Global.System.Nullable(Of Decimal),  _
                    ByVal P2_N10 As Global.System.Nullable(Of Decimal),  _
                    ByVal P2_Observaciones As String,  _
                    ByVal P3_N1 As Global.System.Nullable(Of Decimal),  _
                    ByVal P3_N2 As Global.System.Nullable(Of Decimal),  _
                    ByVal P3_N3 As Global.System.Nullable(Of Decimal),  _
                    ByVal P3_N4 As Global.System.Nullable(Of Decimal),  _
                    ByVal P3_N5 As Global.System.Nullable(Of Decimal),  _
                    ByVal P3_N6 As Global.System.Nullable(Of Decimal),  _
                    ByVal P3_N7 As Global.System.Nullable(Of Decimal),  _
                    ByVal P3_N8 As Global.System.Nullable(Of Decimal),  _
                    ByVal P3_N9 As Global.System.Nullable(Of Decimal),  _
                    ByVal P3_N10 As Global.System.Nullable(Of Decimal),  _
                    ByVal P3_Observaciones As String,  _
                    ByVal P4_N1 As Global.System.Nullable(Of Decimal),  _
                    ByVal P4_N2 As Global.System.Nullable(Of Decimal),  _
                    ByVal P4_N3 As Global.System.Nullable(Of Decimal),  _
                    ByVal P4_N4 As Global.System.Nullable(Of Decimal),  _
                    ByVal P4_N5 As Global.System.Nullable(Of Decimal),  _
                    ByVal P4_N6 As Global.System.Nullable(Of Decimal),  _
                    ByVal P4_N7 As Global.System.Nullable(Of Decimal),  _
                    ByVal P4_N8 As Global.System.Nullable(Of Decimal),  _
                    ByVal P4_N9 As Global.System.Nullable(Of Decimal),  _
                    ByVal P4_N10 As Global.System.Nullable(Of Decimal),  _
                    ByVal P4_Observaciones As String,  _
                    ByVal Original_evaluacion_id As Decimal,  _
                    ByVal Original_aspecto_mat_id As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_inscripcion_id As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P1_N1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P1_N2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P1_N3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P1_N4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P1_N5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P1_N6 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P1_N7 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P1_N8 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P1_N9 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P1_N10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P1_Observaciones As String,  _
                    ByVal Original_P2_N1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P2_N2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P2_N3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P2_N4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P2_N5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P2_N6 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P2_N7 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P2_N8 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P2_N9 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P2_N10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P2_Observaciones As String,  _
                    ByVal Original_P3_N1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P3_N2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P3_N3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P3_N4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P3_N5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P3_N6 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P3_N7 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P3_N8 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P3_N9 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P3_N10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P3_Observaciones As String,  _
                    ByVal Original_P4_N1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P4_N2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P4_N3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P4_N4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P4_N5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P4_N6 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P4_N7 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P4_N8 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P4_N9 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P4_N10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_P4_Observaciones As String) As Integer
            Return Me.Update(aspecto_mat_id, inscripcion_id, P1_N1, P1_N2, P1_N3, P1_N4, P1_N5, P1_N6, P1_N7, P1_N8, P1_N9, P1_N10, P1_Observaciones, P2_N1, P2_N2, P2_N3, P2_N4, P2_N5, P2_N6, P2_N7, P2_N8, P2_N9, P2_N10, P2_Observaciones, P3_N1, P3_N2, P3_N3, P3_N4, P3_N5, P3_N6, P3_N7, P3_N8, P3_N9, P3_N10, P3_Observaciones, P4_N1, P4_N2, P4_N3, P4_N4, P4_N5, P4_N6, P4_N7, P4_N8, P4_N9, P4_N10, P4_Observaciones, Original_evaluacion_id, Original_aspecto_mat_id, Original_inscripcion_id, Original_P1_N1, Original_P1_N2, Original_P1_N3, Original_P1_N4, Original_P1_N5, Original_P1_N6, Original_P1_N7, Original_P1_N8, Original_P1_N9, Original_P1_N10, Original_P1_Observaciones, Original_P2_N1, Original_P2_N2, Original_P2_N3, Original_P2_N4, Original_P2_N5, Original_P2_N6, Original_P2_N7, Original_P2_N8, Original_P2_N9, Original_P2_N10, Original_P2_Observaciones, Original_P3_N1, Original_P3_N2, Original_P3_N3, Original_P3_N4, Original_P3_N5, Original_P3_N6, Original_P3_N7, Original_P3_N8, Original_P3_N9, Original_P3_N10, Original_P3_Observaciones, Original_P4_N1, Original_P4_N2, Original_P4_N3, Original_P4_N4, Original_P4_N5, Original_P4_N6, Original_P4_N7, Original_P4_N8, Original_P4_N9, Original_P4_N10, Original_P4_Observaciones, Original_evaluacion_id)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Vw_Consulta_Estadistica_TareasTableAdapter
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
            tableMapping.DataSetTable = "Vw_Consulta_Estadistica_Tareas"
            tableMapping.ColumnMappings.Add("tracking_id", "tracking_id")
            tableMapping.ColumnMappings.Add("inscripcion_id", "inscripcion_id")
            tableMapping.ColumnMappings.Add("Nombre_Alumno", "Nombre_Alumno")
            tableMapping.ColumnMappings.Add("tarea_id", "tarea_id")
            tableMapping.ColumnMappings.Add("archivo", "archivo")
            tableMapping.ColumnMappings.Add("archivo_dsc", "archivo_dsc")
            tableMapping.ColumnMappings.Add("comentario", "comentario")
            tableMapping.ColumnMappings.Add("fecha_tracking", "fecha_tracking")
            tableMapping.ColumnMappings.Add("url", "url")
            tableMapping.ColumnMappings.Add("entregada", "entregada")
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
            Me._commandCollection(0).CommandText = "SELECT        tracking_id, inscripcion_id, Nombre_Alumno, tarea_id, archivo, arc"& _ 
                "hivo_dsc, comentario, fecha_tracking, url, entregada"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            "& _ 
                "Vw_Consulta_Estadistica_Tareas"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As controlAcademicoDS.Vw_Consulta_Estadistica_TareasDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As controlAcademicoDS.Vw_Consulta_Estadistica_TareasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As controlAcademicoDS.Vw_Consulta_Estadistica_TareasDataTable = New controlAcademicoDS.Vw_Consulta_Estadistica_TareasDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
