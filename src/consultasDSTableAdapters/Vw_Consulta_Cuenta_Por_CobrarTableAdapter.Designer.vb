Option Strict Off
Option Explicit On

Namespace consultasDSTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(True),  _
     Global.System.ComponentModel.DataObjectAttribute(True),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Vw_Consulta_Cuenta_Por_CobrarTableAdapter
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
            tableMapping.DataSetTable = "Vw_Consulta_Cuenta_Por_Cobrar"
            tableMapping.ColumnMappings.Add("cuenta_por_cobrar_id", "cuenta_por_cobrar_id")
            tableMapping.ColumnMappings.Add("inscripcion_id", "inscripcion_id")
            tableMapping.ColumnMappings.Add("alumno_id", "alumno_id")
            tableMapping.ColumnMappings.Add("cod_alumno", "cod_alumno")
            tableMapping.ColumnMappings.Add("Alumno_Nombre", "Alumno_Nombre")
            tableMapping.ColumnMappings.Add("grupo_id", "grupo_id")
            tableMapping.ColumnMappings.Add("grupo_dsc", "grupo_dsc")
            tableMapping.ColumnMappings.Add("ciclo_dsc", "ciclo_dsc")
            tableMapping.ColumnMappings.Add("concepto_dsc", "concepto_dsc")
            tableMapping.ColumnMappings.Add("concepto_caja", "concepto_caja")
            tableMapping.ColumnMappings.Add("monto", "monto")
            tableMapping.ColumnMappings.Add("fecha_inicio", "fecha_inicio")
            tableMapping.ColumnMappings.Add("fecha_vencimiento", "fecha_vencimiento")
            tableMapping.ColumnMappings.Add("familia_id", "familia_id")
            tableMapping.ColumnMappings.Add("cod_fam", "cod_fam")
            tableMapping.ColumnMappings.Add("estatus_id", "estatus_id")
            tableMapping.ColumnMappings.Add("estatus_dsc", "estatus_dsc")
            tableMapping.ColumnMappings.Add("observaciones", "observaciones")
            tableMapping.ColumnMappings.Add("usuario", "usuario")
            tableMapping.ColumnMappings.Add("concepto_id", "concepto_id")
            tableMapping.ColumnMappings.Add("ciclo_id", "ciclo_id")
            tableMapping.ColumnMappings.Add("fecha_pago", "fecha_pago")
            tableMapping.ColumnMappings.Add("numero_documento", "numero_documento")
            tableMapping.ColumnMappings.Add("Recibo_Factura", "Recibo_Factura")
            tableMapping.ColumnMappings.Add("serie", "serie")
            tableMapping.ColumnMappings.Add("Cajero", "Cajero1")
            tableMapping.ColumnMappings.Add("Tipo_Doc_Pago", "Tipo_Doc_Pago")
            tableMapping.ColumnMappings.Add("transaccion_id", "transaccion_id")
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
            Me._commandCollection(0).CommandText = "SELECT        cuenta_por_cobrar_id, inscripcion_id, alumno_id, cod_alumno, Alu"& _ 
                "mno_Nombre, grupo_id, grupo_dsc, ciclo_dsc, concepto_dsc, concepto_caja, monto, "& _ 
                "fecha_inicio, fecha_vencimiento, familia_id, cod_fam, estatus_id, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         estatus_dsc, observaciones, usuario, concepto_id, ciclo_id, fecha_pago, nume"& _ 
                "ro_documento, Recibo_Factura, serie, Cajero, Tipo_Doc_Pago, transaccion_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Vw_"& _ 
                "Consulta_Cuenta_Por_Cobrar"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT Alumno_Nombre, Cajero, Recibo_Factura, Tipo_Doc_Pago, alumno_id, ciclo_dsc"& _ 
                ", ciclo_id, cod_alumno, cod_fam, concepto_caja, concepto_dsc, concepto_id, cuent"& _ 
                "a_por_cobrar_id, estatus_dsc, estatus_id, familia_id, fecha_inicio, fecha_pago, "& _ 
                "fecha_vencimiento, grupo_dsc, grupo_id, inscripcion_id, monto, numero_documento,"& _ 
                " observaciones, serie, transaccion_id, usuario FROM Vw_Consulta_Cuenta_Por_Cobra"& _ 
                "r WHERE (CONVERT (Char(10), fecha_inicio, 112) <= CONVERT (Char(10), @FiltroFecha"& _ 
                "1, 112)) AND (estatus_id = 'PP') AND (inscripcion_id = @inscripcion_id)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FiltroFecha1", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@inscripcion_id", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "inscripcion_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT Alumno_Nombre, Cajero, Recibo_Factura, Tipo_Doc_Pago, alumno_id, ciclo_dsc"& _ 
                ", ciclo_id, cod_alumno, cod_fam, concepto_caja, concepto_dsc, concepto_id, cuent"& _ 
                "a_por_cobrar_id, estatus_dsc, estatus_id, familia_id, fecha_inicio, fecha_pago, "& _ 
                "fecha_vencimiento, grupo_dsc, grupo_id, inscripcion_id, monto, numero_documento,"& _ 
                " observaciones, serie, transaccion_id, usuario FROM Vw_Consulta_Cuenta_Por_Cobra"& _ 
                "r WHERE (ciclo_id = @ciclo_id)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ciclo_id", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "ciclo_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT Alumno_Nombre, Cajero, Recibo_Factura, Tipo_Doc_Pago, alumno_id, ciclo_dsc"& _ 
                ", ciclo_id, cod_alumno, cod_fam, concepto_caja, concepto_dsc, concepto_id, cuent"& _ 
                "a_por_cobrar_id, estatus_dsc, estatus_id, familia_id, fecha_inicio, fecha_pago, "& _ 
                "fecha_vencimiento, grupo_dsc, grupo_id, inscripcion_id, monto, numero_documento,"& _ 
                " observaciones, serie, transaccion_id, usuario FROM Vw_Consulta_Cuenta_Por_Cobra"& _ 
                "r WHERE (concepto_id = @concepto_id)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@concepto_id", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "concepto_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT Alumno_Nombre, Cajero, Recibo_Factura, Tipo_Doc_Pago, alumno_id, ciclo_dsc"& _ 
                ", ciclo_id, cod_alumno, cod_fam, concepto_caja, concepto_dsc, concepto_id, cuent"& _ 
                "a_por_cobrar_id, estatus_dsc, estatus_id, familia_id, fecha_inicio, fecha_pago, "& _ 
                "fecha_vencimiento, grupo_dsc, grupo_id, inscripcion_id, monto, numero_documento,"& _ 
                " observaciones, serie, transaccion_id, usuario FROM Vw_Consulta_Cuenta_Por_Cobra"& _ 
                "r WHERE (familia_id = @familia_id)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@familia_id", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "familia_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT Alumno_Nombre, Cajero, Recibo_Factura, Tipo_Doc_Pago, alumno_id, ciclo_dsc"& _ 
                ", ciclo_id, cod_alumno, cod_fam, concepto_caja, concepto_dsc, concepto_id, cuent"& _ 
                "a_por_cobrar_id, estatus_dsc, estatus_id, familia_id, fecha_inicio, fecha_pago, "& _ 
                "fecha_vencimiento, grupo_dsc, grupo_id, inscripcion_id, monto, numero_documento,"& _ 
                " observaciones, serie, transaccion_id, usuario FROM Vw_Consulta_Cuenta_Por_Cobra"& _ 
                "r WHERE (CONVERT (Char(10), fecha_inicio, 112) <= CONVERT (Char(10), @FiltroFech"& _ 
                "a1, 112)) AND (estatus_id = 'PP') AND (familia_id = @familia_id)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FiltroFecha1", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@familia_id", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "familia_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT        cuenta_por_cobrar_id, inscripcion_id, alumno_id, cod_alumno, Alu"& _ 
                "mno_Nombre, grupo_id, grupo_dsc, ciclo_dsc, concepto_dsc, concepto_caja, monto, "& _ 
                "fecha_inicio, fecha_vencimiento, familia_id, cod_fam, estatus_id, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         estatus_dsc, observaciones, usuario, concepto_id, ciclo_id, fecha_pago, nume"& _ 
                "ro_documento, Recibo_Factura, serie, Cajero, Tipo_Doc_Pago, transaccion_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FR"& _ 
                "OM            Vw_Consulta_Cuenta_Por_Cobrar"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (CONVERT (Char(10), fecha_pago, 112)"& _ 
                " BETWEEN CONVERT (Char(10), @FiltroFecha1, 112) AND CONVERT (Char(10), @FiltroFe"& _ 
                "cha2, 112))"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FiltroFecha1", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FiltroFecha2", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT Alumno_Nombre, Cajero, Recibo_Factura, Tipo_Doc_Pago, alumno_id, ciclo_dsc"& _ 
                ", ciclo_id, cod_alumno, cod_fam, concepto_caja, concepto_dsc, concepto_id, cuent"& _ 
                "a_por_cobrar_id, estatus_dsc, estatus_id, familia_id, fecha_inicio, fecha_pago, "& _ 
                "fecha_vencimiento, grupo_dsc, grupo_id, inscripcion_id, monto, numero_documento,"& _ 
                " observaciones, serie, transaccion_id, usuario FROM Vw_Consulta_Cuenta_Por_Cobra"& _ 
                "r WHERE (grupo_id = @grupo_id)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@grupo_id", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "grupo_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT Alumno_Nombre, Cajero, Recibo_Factura, Tipo_Doc_Pago, alumno_id, ciclo_dsc"& _ 
                ", ciclo_id, cod_alumno, cod_fam, concepto_caja, concepto_dsc, concepto_id, cuent"& _ 
                "a_por_cobrar_id, estatus_dsc, estatus_id, familia_id, fecha_inicio, fecha_pago, "& _ 
                "fecha_vencimiento, grupo_dsc, grupo_id, inscripcion_id, monto, numero_documento,"& _ 
                " observaciones, serie, transaccion_id, usuario FROM Vw_Consulta_Cuenta_Por_Cobra"& _ 
                "r WHERE (inscripcion_id = @inscripcion_id)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@inscripcion_id", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "inscripcion_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable = New consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAlumnoFechas(ByVal dataTable As consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable, ByVal FiltroFecha1 As String, ByVal inscripcion_id As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (FiltroFecha1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FiltroFecha1")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(FiltroFecha1,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(inscripcion_id,Decimal)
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
        Public Overloads Overridable Function GetDataByAlumnoFechas(ByVal FiltroFecha1 As String, ByVal inscripcion_id As Decimal) As consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (FiltroFecha1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FiltroFecha1")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(FiltroFecha1,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(inscripcion_id,Decimal)
            Dim dataTable As consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable = New consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCiclo(ByVal dataTable As consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable, ByVal ciclo_id As Short) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ciclo_id,Short)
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
        Public Overloads Overridable Function GetDataByCiclo(ByVal ciclo_id As Short) As consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ciclo_id,Short)
            Dim dataTable As consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable = New consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByConcepto(ByVal dataTable As consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable, ByVal concepto_id As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(concepto_id,Integer)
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
        Public Overloads Overridable Function GetDataByConcepto(ByVal concepto_id As Integer) As consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(concepto_id,Integer)
            Dim dataTable As consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable = New consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByFamilia(ByVal dataTable As consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable, ByVal familia_id As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (familia_id.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(familia_id.Value,Integer)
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
        Public Overloads Overridable Function GetDataByFamilia(ByVal familia_id As Global.System.Nullable(Of Integer)) As consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (familia_id.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(familia_id.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable = New consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByFamiliaFechas(ByVal dataTable As consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable, ByVal FiltroFecha1 As String, ByVal familia_id As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (FiltroFecha1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FiltroFecha1")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(FiltroFecha1,String)
            End If
            If (familia_id.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(familia_id.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function GetDataByFamiliaFechas(ByVal FiltroFecha1 As String, ByVal familia_id As Global.System.Nullable(Of Integer)) As consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (FiltroFecha1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FiltroFecha1")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(FiltroFecha1,String)
            End If
            If (familia_id.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(familia_id.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable = New consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByFechasPago(ByVal dataTable As consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable, ByVal FiltroFecha1 As String, ByVal FiltroFecha2 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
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
        Public Overloads Overridable Function GetDataByFechaPago(ByVal FiltroFecha1 As String, ByVal FiltroFecha2 As String) As consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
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
            Dim dataTable As consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable = New consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByGrupo(ByVal dataTable As consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable, ByVal grupo_id As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(grupo_id,Integer)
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
        Public Overloads Overridable Function GetDataByGrupo(ByVal grupo_id As Integer) As consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(grupo_id,Integer)
            Dim dataTable As consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable = New consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByInscripcion(ByVal dataTable As consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable, ByVal inscripcion_id As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(inscripcion_id,Decimal)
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
        Public Overloads Overridable Function GetDataByInscripcion(ByVal inscripcion_id As Decimal) As consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(inscripcion_id,Decimal)
            Dim dataTable As consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable = New consultasDS.Vw_Consulta_Cuenta_Por_CobrarDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
