Option Strict Off
Option Explicit On

Namespace cobrosDSTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class Vw_Consulta_Facturas_RecibosTableAdapter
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
            tableMapping.DataSetTable = "Vw_Consulta_Facturas_Recibos"
            tableMapping.ColumnMappings.Add("transaccion_id", "transaccion_id")
            tableMapping.ColumnMappings.Add("fecha", "fecha")
            tableMapping.ColumnMappings.Add("familia_id", "familia_id")
            tableMapping.ColumnMappings.Add("madre_nombres", "madre_nombres")
            tableMapping.ColumnMappings.Add("padre_nombres", "padre_nombres")
            tableMapping.ColumnMappings.Add("no_documento", "no_documento")
            tableMapping.ColumnMappings.Add("documento_valido", "documento_valido")
            tableMapping.ColumnMappings.Add("documento_nombre", "documento_nombre")
            tableMapping.ColumnMappings.Add("documento_nit", "documento_nit")
            tableMapping.ColumnMappings.Add("estatus_id", "estatus_id")
            tableMapping.ColumnMappings.Add("estatus_dsc", "estatus_dsc")
            tableMapping.ColumnMappings.Add("usuario_id", "usuario_id")
            tableMapping.ColumnMappings.Add("usuario", "usuario")
            tableMapping.ColumnMappings.Add("tipo_doc_id", "tipo_doc_id")
            tableMapping.ColumnMappings.Add("serie", "serie")
            tableMapping.ColumnMappings.Add("total", "total")
            tableMapping.ColumnMappings.Add("numero_documento", "numero_documento")
            tableMapping.ColumnMappings.Add("empresa_dsc", "empresa_dsc")
            tableMapping.ColumnMappings.Add("codigo_alterno", "codigo_alterno")
            tableMapping.ColumnMappings.Add("Fel_Serie", "Fel_Serie")
            tableMapping.ColumnMappings.Add("Fel_Documento", "Fel_Documento")
            tableMapping.ColumnMappings.Add("Fel_Response", "Fel_Response")
            tableMapping.ColumnMappings.Add("Fel_Descarga", "Fel_Descarga")
            tableMapping.ColumnMappings.Add("empresa_id", "empresa_id")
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(8) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT transaccion_id, fecha, familia_id, madre_nombres, padre_nombres, no_docum"& _ 
                "ento, documento_valido, documento_nombre, documento_nit, estatus_id, estatus_dsc"& _ 
                ", usuario_id, usuario, tipo_doc_id, serie, total, numero_documento, empresa_dsc,"& _ 
                " codigo_alterno, Fel_Serie, Fel_Documento, Fel_Response, Fel_Descarga, empresa_i"& _ 
                "d FROM Vw_Consulta_Facturas_Recibos"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT Fel_Descarga, Fel_Documento, Fel_Response, Fel_Serie, codigo_alterno, doc"& _ 
                "umento_nit, documento_nombre, documento_valido, empresa_dsc, empresa_id, estatus"& _ 
                "_dsc, estatus_id, familia_id, fecha, madre_nombres, no_documento, numero_documen"& _ 
                "to, padre_nombres, serie, tipo_doc_id, total, transaccion_id, usuario, usuario_i"& _ 
                "d FROM Vw_Consulta_Facturas_Recibos WHERE (MONTH(fecha) = @Mes) AND (YEAR(fecha)"& _ 
                " = @Anio)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mes", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Anio", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT Fel_Descarga, Fel_Documento, Fel_Response, Fel_Serie, codigo_alterno, doc"& _ 
                "umento_nit, documento_nombre, documento_valido, empresa_dsc, empresa_id, estatus"& _ 
                "_dsc, estatus_id, familia_id, fecha, madre_nombres, no_documento, numero_documen"& _ 
                "to, padre_nombres, serie, tipo_doc_id, total, transaccion_id, usuario, usuario_i"& _ 
                "d FROM Vw_Consulta_Facturas_Recibos WHERE (documento_valido = @documento_valido)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@documento_valido", Global.System.Data.SqlDbType.[Decimal], 9, Global.System.Data.ParameterDirection.Input, 18, 0, "documento_valido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT Fel_Descarga, Fel_Documento, Fel_Response, Fel_Serie, codigo_alterno, doc"& _ 
                "umento_nit, documento_nombre, documento_valido, empresa_dsc, empresa_id, estatus"& _ 
                "_dsc, estatus_id, familia_id, fecha, madre_nombres, no_documento, numero_documen"& _ 
                "to, padre_nombres, serie, tipo_doc_id, total, transaccion_id, usuario, usuario_i"& _ 
                "d FROM Vw_Consulta_Facturas_Recibos WHERE (no_documento = @no_documento) AND (ti"& _ 
                "po_doc_id = 'FV')"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@no_documento", Global.System.Data.SqlDbType.[Decimal], 9, Global.System.Data.ParameterDirection.Input, 18, 0, "no_documento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT Fel_Descarga, Fel_Documento, Fel_Response, Fel_Serie, codigo_alterno, doc"& _ 
                "umento_nit, documento_nombre, documento_valido, empresa_dsc, empresa_id, estatus"& _ 
                "_dsc, estatus_id, familia_id, fecha, madre_nombres, no_documento, numero_documen"& _ 
                "to, padre_nombres, serie, tipo_doc_id, total, transaccion_id, usuario, usuario_i"& _ 
                "d FROM Vw_Consulta_Facturas_Recibos WHERE (tipo_doc_id = 'FV') AND (estatus_id <"& _ 
                "> 'AN')"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT Fel_Descarga, Fel_Documento, Fel_Response, Fel_Serie, codigo_alterno, doc"& _ 
                "umento_nit, documento_nombre, documento_valido, empresa_dsc, empresa_id, estatus"& _ 
                "_dsc, estatus_id, familia_id, fecha, madre_nombres, no_documento, numero_documen"& _ 
                "to, padre_nombres, serie, tipo_doc_id, total, transaccion_id, usuario, usuario_i"& _ 
                "d FROM Vw_Consulta_Facturas_Recibos WHERE (familia_id = @familia_id)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@familia_id", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "familia_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT Fel_Descarga, Fel_Documento, Fel_Response, Fel_Serie, codigo_alterno, doc"& _ 
                "umento_nit, documento_nombre, documento_valido, empresa_dsc, empresa_id, estatus"& _ 
                "_dsc, estatus_id, familia_id, fecha, madre_nombres, no_documento, numero_documen"& _ 
                "to, padre_nombres, serie, tipo_doc_id, total, transaccion_id, usuario, usuario_i"& _ 
                "d FROM Vw_Consulta_Facturas_Recibos WHERE (CONVERT (Char(10), fecha, 112) = CONV"& _ 
                "ERT (Char(10), @FiltroFecha1, 112))"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FiltroFecha1", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT Fel_Descarga, Fel_Documento, Fel_Response, Fel_Serie, codigo_alterno, doc"& _ 
                "umento_nit, documento_nombre, documento_valido, empresa_dsc, empresa_id, estatus"& _ 
                "_dsc, estatus_id, familia_id, fecha, madre_nombres, no_documento, numero_documen"& _ 
                "to, padre_nombres, serie, tipo_doc_id, total, transaccion_id, usuario, usuario_i"& _ 
                "d FROM Vw_Consulta_Facturas_Recibos WHERE (CONVERT (Char(10), fecha, 112) BETWEE"& _ 
                "N CONVERT (Char(10), @FiltroFecha1, 112) AND CONVERT (Char(10), @FiltroFecha2, 1"& _ 
                "12))"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FiltroFecha1", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FiltroFecha2", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT Fel_Descarga, Fel_Documento, Fel_Response, Fel_Serie, codigo_alterno, doc"& _ 
                "umento_nit, documento_nombre, documento_valido, empresa_dsc, empresa_id, estatus"& _ 
                "_dsc, estatus_id, familia_id, fecha, madre_nombres, no_documento, numero_documen"& _ 
                "to, padre_nombres, serie, tipo_doc_id, total, transaccion_id, usuario, usuario_i"& _ 
                "d FROM Vw_Consulta_Facturas_Recibos WHERE (no_documento = @no_documento) AND (ti"& _ 
                "po_doc_id = 'RE')"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@no_documento", Global.System.Data.SqlDbType.[Decimal], 9, Global.System.Data.ParameterDirection.Input, 18, 0, "no_documento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As cobrosDS.Vw_Consulta_Facturas_RecibosDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As cobrosDS.Vw_Consulta_Facturas_RecibosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As cobrosDS.Vw_Consulta_Facturas_RecibosDataTable = New cobrosDS.Vw_Consulta_Facturas_RecibosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAnioMes(ByVal dataTable As cobrosDS.Vw_Consulta_Facturas_RecibosDataTable, ByVal Mes As Integer, ByVal Anio As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Mes,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Anio,Integer)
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
        Public Overloads Overridable Function GetDataByAnioMes(ByVal Mes As Integer, ByVal Anio As Integer) As cobrosDS.Vw_Consulta_Facturas_RecibosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Mes,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Anio,Integer)
            Dim dataTable As cobrosDS.Vw_Consulta_Facturas_RecibosDataTable = New cobrosDS.Vw_Consulta_Facturas_RecibosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDocumentoValido(ByVal dataTable As cobrosDS.Vw_Consulta_Facturas_RecibosDataTable, ByVal documento_valido As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (documento_valido.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(documento_valido.Value,Decimal)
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
        Public Overloads Overridable Function GetDataByDocumentoValido(ByVal documento_valido As Global.System.Nullable(Of Decimal)) As cobrosDS.Vw_Consulta_Facturas_RecibosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (documento_valido.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(documento_valido.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As cobrosDS.Vw_Consulta_Facturas_RecibosDataTable = New cobrosDS.Vw_Consulta_Facturas_RecibosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByFactura(ByVal dataTable As cobrosDS.Vw_Consulta_Facturas_RecibosDataTable, ByVal no_documento As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(no_documento,Decimal)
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
        Public Overloads Overridable Function GetDataByFactura(ByVal no_documento As Decimal) As cobrosDS.Vw_Consulta_Facturas_RecibosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(no_documento,Decimal)
            Dim dataTable As cobrosDS.Vw_Consulta_Facturas_RecibosDataTable = New cobrosDS.Vw_Consulta_Facturas_RecibosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByFacturasEmitidas(ByVal dataTable As cobrosDS.Vw_Consulta_Facturas_RecibosDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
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
        Public Overloads Overridable Function GetDataByFacturasEmitidas() As cobrosDS.Vw_Consulta_Facturas_RecibosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Dim dataTable As cobrosDS.Vw_Consulta_Facturas_RecibosDataTable = New cobrosDS.Vw_Consulta_Facturas_RecibosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByFamilia(ByVal dataTable As cobrosDS.Vw_Consulta_Facturas_RecibosDataTable, ByVal familia_id As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(familia_id,Integer)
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
        Public Overloads Overridable Function GetDataByFamilia(ByVal familia_id As Integer) As cobrosDS.Vw_Consulta_Facturas_RecibosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(familia_id,Integer)
            Dim dataTable As cobrosDS.Vw_Consulta_Facturas_RecibosDataTable = New cobrosDS.Vw_Consulta_Facturas_RecibosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByFecha(ByVal dataTable As cobrosDS.Vw_Consulta_Facturas_RecibosDataTable, ByVal FiltroFecha1 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (FiltroFecha1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FiltroFecha1")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(FiltroFecha1,String)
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
        Public Overloads Overridable Function GetDataByFecha(ByVal FiltroFecha1 As String) As cobrosDS.Vw_Consulta_Facturas_RecibosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (FiltroFecha1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FiltroFecha1")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(FiltroFecha1,String)
            End If
            Dim dataTable As cobrosDS.Vw_Consulta_Facturas_RecibosDataTable = New cobrosDS.Vw_Consulta_Facturas_RecibosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByFechas(ByVal dataTable As cobrosDS.Vw_Consulta_Facturas_RecibosDataTable, ByVal FiltroFecha1 As String, ByVal FiltroFecha2 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (FiltroFecha1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FiltroFecha1")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(FiltroFecha1,String)
            End If
            If (FiltroFecha2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FiltroFecha2")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(FiltroFecha2,String)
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
        Public Overloads Overridable Function GetDataByFechas(ByVal FiltroFecha1 As String, ByVal FiltroFecha2 As String) As cobrosDS.Vw_Consulta_Facturas_RecibosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (FiltroFecha1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FiltroFecha1")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(FiltroFecha1,String)
            End If
            If (FiltroFecha2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FiltroFecha2")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(FiltroFecha2,String)
            End If
            Dim dataTable As cobrosDS.Vw_Consulta_Facturas_RecibosDataTable = New cobrosDS.Vw_Consulta_Facturas_RecibosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByRecibo(ByVal dataTable As cobrosDS.Vw_Consulta_Facturas_RecibosDataTable, ByVal no_documento As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(no_documento,Decimal)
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
        Public Overloads Overridable Function GetDataByRecibo(ByVal no_documento As Decimal) As cobrosDS.Vw_Consulta_Facturas_RecibosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(no_documento,Decimal)
            Dim dataTable As cobrosDS.Vw_Consulta_Facturas_RecibosDataTable = New cobrosDS.Vw_Consulta_Facturas_RecibosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
