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
    Public Class AlumnosTableAdapter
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
            tableMapping.DataSetTable = "Alumnos"
            tableMapping.ColumnMappings.Add("alumno_id", "alumno_id")
            tableMapping.ColumnMappings.Add("familia_id", "familia_id")
            tableMapping.ColumnMappings.Add("codigo_alterno", "codigo_alterno")
            tableMapping.ColumnMappings.Add("alumno_nombres", "alumno_nombres")
            tableMapping.ColumnMappings.Add("alumno_apellidos", "alumno_apellidos")
            tableMapping.ColumnMappings.Add("alumno_fecha_nac", "alumno_fecha_nac")
            tableMapping.ColumnMappings.Add("alumno_fotografia", "alumno_fotografia")
            tableMapping.ColumnMappings.Add("alumno_direccion", "alumno_direccion")
            tableMapping.ColumnMappings.Add("alumno_email", "alumno_email")
            tableMapping.ColumnMappings.Add("religion_id", "religion_id")
            tableMapping.ColumnMappings.Add("nacionalidad_id", "nacionalidad_id")
            tableMapping.ColumnMappings.Add("alumno_medico_nombre", "alumno_medico_nombre")
            tableMapping.ColumnMappings.Add("alumno_medico_direccion", "alumno_medico_direccion")
            tableMapping.ColumnMappings.Add("alumno_medico_telefonos", "alumno_medico_telefonos")
            tableMapping.ColumnMappings.Add("alumno_medico_hospital", "alumno_medico_hospital")
            tableMapping.ColumnMappings.Add("alumno_tipo_sangre", "alumno_tipo_sangre")
            tableMapping.ColumnMappings.Add("alumno_servicio_emergencia", "alumno_servicio_emergencia")
            tableMapping.ColumnMappings.Add("alumno_servicio_emergencia_afiliacion", "alumno_servicio_emergencia_afiliacion")
            tableMapping.ColumnMappings.Add("alumno_servicio_emergencia_telefono", "alumno_servicio_emergencia_telefono")
            tableMapping.ColumnMappings.Add("file_emergencia", "file_emergencia")
            tableMapping.ColumnMappings.Add("fecha_ultima_actualizacion", "fecha_ultima_actualizacion")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Alumnos] WHERE (([alumno_id] = @Original_alumno_id) AND ([fam"& _ 
                "ilia_id] = @Original_familia_id) AND ((@IsNull_codigo_alterno = 1 AND [codigo_al"& _ 
                "terno] IS NULL) OR ([codigo_alterno] = @Original_codigo_alterno)) AND ([alumno_n"& _ 
                "ombres] = @Original_alumno_nombres) AND ([alumno_apellidos] = @Original_alumno_a"& _ 
                "pellidos) AND ((@IsNull_alumno_fecha_nac = 1 AND [alumno_fecha_nac] IS NULL) OR "& _ 
                "([alumno_fecha_nac] = @Original_alumno_fecha_nac)) AND ((@IsNull_alumno_direccio"& _ 
                "n = 1 AND [alumno_direccion] IS NULL) OR ([alumno_direccion] = @Original_alumno_"& _ 
                "direccion)) AND ((@IsNull_alumno_email = 1 AND [alumno_email] IS NULL) OR ([alumn"& _ 
                "o_email] = @Original_alumno_email)) AND ((@IsNull_religion_id = 1 AND [religion_"& _ 
                "id] IS NULL) OR ([religion_id] = @Original_religion_id)) AND ((@IsNull_nacionali"& _ 
                "dad_id = 1 AND [nacionalidad_id] IS NULL) OR ([nacionalidad_id] = @Original_naci"& _ 
                "onalidad_id)) AND ((@IsNull_alumno_medico_nombre = 1 AND [alumno_medico_nombre] "& _ 
                "IS NULL) OR ([alumno_medico_nombre] = @Original_alumno_medico_nombre)) AND ((@Is"& _ 
                "Null_alumno_medico_direccion = 1 AND [alumno_medico_direccion] IS NULL) OR ([alu"& _ 
                "mno_medico_direccion] = @Original_alumno_medico_direccion)) AND ((@IsNull_alumno"& _ 
                "_medico_telefonos = 1 AND [alumno_medico_telefonos] IS NULL) OR ([alumno_medico_"& _ 
                "telefonos] = @Original_alumno_medico_telefonos)) AND ((@IsNull_alumno_medico_hos"& _ 
                "pital = 1 AND [alumno_medico_hospital] IS NULL) OR ([alumno_medico_hospital] = @"& _ 
                "Original_alumno_medico_hospital)) AND ((@IsNull_alumno_tipo_sangre = 1 AND [alum"& _ 
                "no_tipo_sangre] IS NULL) OR ([alumno_tipo_sangre] = @Original_alumno_tipo_sangre)"& _ 
                ") AND ((@IsNull_alumno_servicio_emergencia = 1 AND [alumno_servicio_emergencia] "& _ 
                "IS NULL) OR ([alumno_servicio_emergencia] = @Original_alumno_servicio_emergencia)"& _ 
                ") AND ((@IsNull_alumno_servicio_emergencia_afiliacion = 1 AND [alumno_servicio_em"& _ 
                "ergencia_afiliacion] IS NULL) OR ([alumno_servicio_emergencia_afiliacion] = @Ori"& _ 
                "ginal_alumno_servicio_emergencia_afiliacion)) AND ((@IsNull_alumno_servicio_emerg"& _ 
                "encia_telefono = 1 AND [alumno_servicio_emergencia_telefono] IS NULL) OR ([alumn"& _ 
                "o_servicio_emergencia_telefono] = @Original_alumno_servicio_emergencia_telefono)"& _ 
                ") AND ((@IsNull_fecha_ultima_actualizacion = 1 AND [fecha_ultima_actualizacion] "& _ 
                "IS NULL) OR ([fecha_ultima_actualizacion] = @Original_fecha_ultima_actualizacion"& _ 
                ")))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_alumno_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_familia_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "familia_id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_codigo_alterno", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "codigo_alterno", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_codigo_alterno", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "codigo_alterno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_alumno_nombres", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_nombres", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_alumno_apellidos", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_apellidos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_alumno_fecha_nac", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_fecha_nac", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_alumno_fecha_nac", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_fecha_nac", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_alumno_direccion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_direccion", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_alumno_direccion", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_direccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_alumno_email", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_email", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_alumno_email", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_email", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_religion_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "religion_id", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_religion_id", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "religion_id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_nacionalidad_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nacionalidad_id", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_nacionalidad_id", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nacionalidad_id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_alumno_medico_nombre", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_medico_nombre", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_alumno_medico_nombre", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_medico_nombre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_alumno_medico_direccion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_medico_direccion", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_alumno_medico_direccion", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_medico_direccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_alumno_medico_telefonos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_medico_telefonos", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_alumno_medico_telefonos", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_medico_telefonos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_alumno_medico_hospital", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_medico_hospital", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_alumno_medico_hospital", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_medico_hospital", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_alumno_tipo_sangre", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_tipo_sangre", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_alumno_tipo_sangre", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_tipo_sangre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_alumno_servicio_emergencia", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_servicio_emergencia", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_alumno_servicio_emergencia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_servicio_emergencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_alumno_servicio_emergencia_afiliacion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_servicio_emergencia_afiliacion", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_alumno_servicio_emergencia_afiliacion", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_servicio_emergencia_afiliacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_alumno_servicio_emergencia_telefono", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_servicio_emergencia_telefono", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_alumno_servicio_emergencia_telefono", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_servicio_emergencia_telefono", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fecha_ultima_actualizacion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_ultima_actualizacion", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fecha_ultima_actualizacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_ultima_actualizacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Alumnos] ([familia_id], [codigo_alterno], [alumno_nombres], [a"& _ 
                "lumno_apellidos], [alumno_fecha_nac], [alumno_fotografia], [alumno_direccion], ["& _ 
                "alumno_email], [religion_id], [nacionalidad_id], [alumno_medico_nombre], [alumno"& _ 
                "_medico_direccion], [alumno_medico_telefonos], [alumno_medico_hospital], [alumno"& _ 
                "_tipo_sangre], [alumno_servicio_emergencia], [alumno_servicio_emergencia_afiliac"& _ 
                "ion], [alumno_servicio_emergencia_telefono], [file_emergencia], [fecha_ultima_act"& _ 
                "ualizacion]) VALUES (@familia_id, @codigo_alterno, @alumno_nombres, @alumno_apell"& _ 
                "idos, @alumno_fecha_nac, @alumno_fotografia, @alumno_direccion, @alumno_email, @r"& _ 
                "eligion_id, @nacionalidad_id, @alumno_medico_nombre, @alumno_medico_direccion, @a"& _ 
                "lumno_medico_telefonos, @alumno_medico_hospital, @alumno_tipo_sangre, @alumno_ser"& _ 
                "vicio_emergencia, @alumno_servicio_emergencia_afiliacion, @alumno_servicio_emerge"& _ 
                "ncia_telefono, @file_emergencia, @fecha_ultima_actualizacion);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT alumno_id, familia_id, codigo_alterno, alumno_nombr"& _ 
                "es, alumno_apellidos, alumno_fecha_nac, alumno_fotografia, alumno_direccion, alu"& _ 
                "mno_email, religion_id, nacionalidad_id, alumno_medico_nombre, alumno_medico_dir"& _ 
                "eccion, alumno_medico_telefonos, alumno_medico_hospital, alumno_tipo_sangre, alu"& _ 
                "mno_servicio_emergencia, alumno_servicio_emergencia_afiliacion, alumno_servicio_e"& _ 
                "mergencia_telefono, file_emergencia, fecha_ultima_actualizacion FROM Alumnos WHE"& _ 
                "RE (alumno_id = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@familia_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "familia_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@codigo_alterno", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "codigo_alterno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alumno_nombres", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_nombres", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alumno_apellidos", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_apellidos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alumno_fecha_nac", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_fecha_nac", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alumno_fotografia", Global.System.Data.SqlDbType.Image, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_fotografia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alumno_direccion", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_direccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alumno_email", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@religion_id", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "religion_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nacionalidad_id", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nacionalidad_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alumno_medico_nombre", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_medico_nombre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alumno_medico_direccion", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_medico_direccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alumno_medico_telefonos", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_medico_telefonos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alumno_medico_hospital", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_medico_hospital", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alumno_tipo_sangre", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_tipo_sangre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alumno_servicio_emergencia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_servicio_emergencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alumno_servicio_emergencia_afiliacion", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_servicio_emergencia_afiliacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alumno_servicio_emergencia_telefono", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_servicio_emergencia_telefono", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@file_emergencia", Global.System.Data.SqlDbType.Image, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "file_emergencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fecha_ultima_actualizacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_ultima_actualizacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Alumnos] SET [familia_id] = @familia_id, [codigo_alterno] = @codigo"& _ 
                "_alterno, [alumno_nombres] = @alumno_nombres, [alumno_apellidos] = @alumno_apell"& _ 
                "idos, [alumno_fecha_nac] = @alumno_fecha_nac, [alumno_fotografia] = @alumno_foto"& _ 
                "grafia, [alumno_direccion] = @alumno_direccion, [alumno_email] = @alumno_email, "& _ 
                "[religion_id] = @religion_id, [nacionalidad_id] = @nacionalidad_id, [alumno_medi"& _ 
                "co_nombre] = @alumno_medico_nombre, [alumno_medico_direccion] = @alumno_medico_d"& _ 
                "ireccion, [alumno_medico_telefonos] = @alumno_medico_telefonos, [alumno_medico_h"& _ 
                "ospital] = @alumno_medico_hospital, [alumno_tipo_sangre] = @alumno_tipo_sangre, "& _ 
                "[alumno_servicio_emergencia] = @alumno_servicio_emergencia, [alumno_servicio_eme"& _ 
                "rgencia_afiliacion] = @alumno_servicio_emergencia_afiliacion, [alumno_servicio_e"& _ 
                "mergencia_telefono] = @alumno_servicio_emergencia_telefono, [file_emergencia] = @"& _ 
                "file_emergencia, [fecha_ultima_actualizacion] = @fecha_ultima_actualizacion WHERE"& _ 
                " (([alumno_id] = @Original_alumno_id) AND ([familia_id] = @Original_familia_id)"& _ 
                " AND ((@IsNull_codigo_alterno = 1 AND [codigo_alterno] IS NULL) OR ([codigo_alte"& _ 
                "rno] = @Original_codigo_alterno)) AND ([alumno_nombres] = @Original_alumno_nombr"& _ 
                "es) AND ([alumno_apellidos] = @Original_alumno_apellidos) AND ((@IsNull_alumno_f"& _ 
                "echa_nac = 1 AND [alumno_fecha_nac] IS NULL) OR ([alumno_fecha_nac] = @Original_"& _ 
                "alumno_fecha_nac)) AND ((@IsNull_alumno_direccion = 1 AND [alumno_direccion] IS "& _ 
                "NULL) OR ([alumno_direccion] = @Original_alumno_direccion)) AND ((@IsNull_alumno"& _ 
                "_email = 1 AND [alumno_email] IS NULL) OR ([alumno_email] = @Original_alumno_ema"& _ 
                "il)) AND ((@IsNull_religion_id = 1 AND [religion_id] IS NULL) OR ([religion_id] ="& _ 
                " @Original_religion_id)) AND ((@IsNull_nacionalidad_id = 1 AND [nacionalidad_id]"& _ 
                " IS NULL) OR ([nacionalidad_id] = @Original_nacionalidad_id)) AND ((@IsNull_alumn"& _ 
                "o_medico_nombre = 1 AND [alumno_medico_nombre] IS NULL) OR ([alumno_medico_nombr"& _ 
                "e] = @Original_alumno_medico_nombre)) AND ((@IsNull_alumno_medico_direccion = 1 A"& _ 
                "ND [alumno_medico_direccion] IS NULL) OR ([alumno_medico_direccion] = @Original_"& _ 
                "alumno_medico_direccion)) AND ((@IsNull_alumno_medico_telefonos = 1 AND [alumno_"& _ 
                "medico_telefonos] IS NULL) OR ([alumno_medico_telefonos] = @Original_alumno_medi"& _ 
                "co_telefonos)) AND ((@IsNull_alumno_medico_hospital = 1 AND [alumno_medico_hospi"& _ 
                "tal] IS NULL) OR ([alumno_medico_hospital] = @Original_alumno_medico_hospital)) "& _ 
                "AND ((@IsNull_alumno_tipo_sangre = 1 AND [alumno_tipo_sangre] IS NULL) OR ([alumn"& _ 
                "o_tipo_sangre] = @Original_alumno_tipo_sangre)) AND ((@IsNull_alumno_servicio_eme"& _ 
                "rgencia = 1 AND [alumno_servicio_emergencia] IS NULL) OR ([alumno_servicio_emerg"& _ 
                "encia] = @Original_alumno_servicio_emergencia)) AND ((@IsNull_alumno_servicio_eme"& _ 
                "rgencia_afiliacion = 1 AND [alumno_servicio_emergencia_afiliacion] IS NULL) OR (["& _ 
                "alumno_servicio_emergencia_afiliacion] = @Original_alumno_servicio_emergencia_afi"& _ 
                "liacion)) AND ((@IsNull_alumno_servicio_emergencia_telefono = 1 AND [alumno_servi"& _ 
                "cio_emergencia_telefono] IS NULL) OR ([alumno_servicio_emergencia_telefono] = @Or"& _ 
                "iginal_alumno_servicio_emergencia_telefono)) AND ((@IsNull_fecha_ultima_actualiza"& _ 
                "cion = 1 AND [fecha_ultima_actualizacion] IS NULL) OR ([fecha_ultima_actualizacio"& _ 
                "n] = @Original_fecha_ultima_actualizacion)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT alumno_"& _ 
                "id, familia_id, codigo_alterno, alumno_nombres, alumno_apellidos, alumno_fecha_n"& _ 
                "ac, alumno_fotografia, alumno_direccion, alumno_email, religion_id, nacionalidad"& _ 
                "_id, alumno_medico_nombre, alumno_medico_direccion, alumno_medico_telefonos, alu"& _ 
                "mno_medico_hospital, alumno_tipo_sangre, alumno_servicio_emergencia, alumno_servi"& _ 
                "cio_emergencia_afiliacion, alumno_servicio_emergencia_telefono, file_emergencia, "& _ 
                "fecha_ultima_actualizacion FROM Alumnos WHERE (alumno_id = @alumno_id)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@familia_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "familia_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@codigo_alterno", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "codigo_alterno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alumno_nombres", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_nombres", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alumno_apellidos", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_apellidos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alumno_fecha_nac", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_fecha_nac", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alumno_fotografia", Global.System.Data.SqlDbType.Image, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_fotografia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alumno_direccion", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_direccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alumno_email", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@religion_id", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "religion_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nacionalidad_id", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nacionalidad_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alumno_medico_nombre", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_medico_nombre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alumno_medico_direccion", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_medico_direccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alumno_medico_telefonos", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_medico_telefonos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alumno_medico_hospital", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_medico_hospital", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alumno_tipo_sangre", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_tipo_sangre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alumno_servicio_emergencia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_servicio_emergencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alumno_servicio_emergencia_afiliacion", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_servicio_emergencia_afiliacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alumno_servicio_emergencia_telefono", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_servicio_emergencia_telefono", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@file_emergencia", Global.System.Data.SqlDbType.Image, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "file_emergencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fecha_ultima_actualizacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_ultima_actualizacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_alumno_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_familia_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "familia_id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_codigo_alterno", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "codigo_alterno", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_codigo_alterno", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "codigo_alterno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_alumno_nombres", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_nombres", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_alumno_apellidos", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_apellidos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_alumno_fecha_nac", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_fecha_nac", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_alumno_fecha_nac", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_fecha_nac", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_alumno_direccion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_direccion", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_alumno_direccion", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_direccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_alumno_email", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_email", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_alumno_email", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_email", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_religion_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "religion_id", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_religion_id", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "religion_id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_nacionalidad_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nacionalidad_id", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_nacionalidad_id", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "nacionalidad_id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_alumno_medico_nombre", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_medico_nombre", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_alumno_medico_nombre", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_medico_nombre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_alumno_medico_direccion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_medico_direccion", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_alumno_medico_direccion", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_medico_direccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_alumno_medico_telefonos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_medico_telefonos", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_alumno_medico_telefonos", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_medico_telefonos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_alumno_medico_hospital", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_medico_hospital", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_alumno_medico_hospital", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_medico_hospital", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_alumno_tipo_sangre", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_tipo_sangre", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_alumno_tipo_sangre", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_tipo_sangre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_alumno_servicio_emergencia", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_servicio_emergencia", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_alumno_servicio_emergencia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_servicio_emergencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_alumno_servicio_emergencia_afiliacion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_servicio_emergencia_afiliacion", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_alumno_servicio_emergencia_afiliacion", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_servicio_emergencia_afiliacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_alumno_servicio_emergencia_telefono", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_servicio_emergencia_telefono", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_alumno_servicio_emergencia_telefono", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_servicio_emergencia_telefono", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fecha_ultima_actualizacion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_ultima_actualizacion", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fecha_ultima_actualizacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fecha_ultima_actualizacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@alumno_id", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "alumno_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.garsazaCS
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT alumno_id, familia_id, codigo_alterno, alumno_nombres, alumno_apellidos, "& _ 
                "alumno_fecha_nac, alumno_fotografia, alumno_direccion, alumno_email, religion_id"& _ 
                ", nacionalidad_id, alumno_medico_nombre, alumno_medico_direccion, alumno_medico_"& _ 
                "telefonos, alumno_medico_hospital, alumno_tipo_sangre, alumno_servicio_emergenci"& _ 
                "a, alumno_servicio_emergencia_afiliacion, alumno_servicio_emergencia_telefono, fi"& _ 
                "le_emergencia, fecha_ultima_actualizacion FROM dbo.Alumnos"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As controlAlumnosDS.AlumnosDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As controlAlumnosDS.AlumnosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As controlAlumnosDS.AlumnosDataTable = New controlAlumnosDS.AlumnosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As controlAlumnosDS.AlumnosDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As controlAlumnosDS) As Integer
            Return Me.Adapter.Update(dataSet, "Alumnos")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_alumno_id As Integer, ByVal Original_familia_id As Integer, ByVal Original_codigo_alterno As String, ByVal Original_alumno_nombres As String, ByVal Original_alumno_apellidos As String, ByVal Original_alumno_fecha_nac As Global.System.Nullable(Of Date), ByVal Original_alumno_direccion As String, ByVal Original_alumno_email As String, ByVal Original_religion_id As Global.System.Nullable(Of Short), ByVal Original_nacionalidad_id As Global.System.Nullable(Of Short), ByVal Original_alumno_medico_nombre As String, ByVal Original_alumno_medico_direccion As String, ByVal Original_alumno_medico_telefonos As String, ByVal Original_alumno_medico_hospital As String, ByVal Original_alumno_tipo_sangre As String, ByVal Original_alumno_servicio_emergencia As Global.System.Nullable(Of Boolean), ByVal Original_alumno_servicio_emergencia_afiliacion As String, ByVal Original_alumno_servicio_emergencia_telefono As String, ByVal Original_fecha_ultima_actualizacion As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_alumno_id,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_familia_id,Integer)
            If (Original_codigo_alterno Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_codigo_alterno,String)
            End If
            If (Original_alumno_nombres Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_alumno_nombres")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_alumno_nombres,String)
            End If
            If (Original_alumno_apellidos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_alumno_apellidos")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_alumno_apellidos,String)
            End If
            If (Original_alumno_fecha_nac.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_alumno_fecha_nac.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Original_alumno_direccion Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_alumno_direccion,String)
            End If
            If (Original_alumno_email Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_alumno_email,String)
            End If
            If (Original_religion_id.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_religion_id.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Original_nacionalidad_id.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_nacionalidad_id.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Original_alumno_medico_nombre Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_alumno_medico_nombre,String)
            End If
            If (Original_alumno_medico_direccion Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_alumno_medico_direccion,String)
            End If
            If (Original_alumno_medico_telefonos Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_alumno_medico_telefonos,String)
            End If
            If (Original_alumno_medico_hospital Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_alumno_medico_hospital,String)
            End If
            If (Original_alumno_tipo_sangre Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_alumno_tipo_sangre,String)
            End If
            If (Original_alumno_servicio_emergencia.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_alumno_servicio_emergencia.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Original_alumno_servicio_emergencia_afiliacion Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_alumno_servicio_emergencia_afiliacion,String)
            End If
            If (Original_alumno_servicio_emergencia_telefono Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_alumno_servicio_emergencia_telefono,String)
            End If
            If (Original_fecha_ultima_actualizacion.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_fecha_ultima_actualizacion.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal familia_id As Integer, ByVal codigo_alterno As String, ByVal alumno_nombres As String, ByVal alumno_apellidos As String, ByVal alumno_fecha_nac As Global.System.Nullable(Of Date), ByVal alumno_fotografia() As Byte, ByVal alumno_direccion As String, ByVal alumno_email As String, ByVal religion_id As Global.System.Nullable(Of Short), ByVal nacionalidad_id As Global.System.Nullable(Of Short), ByVal alumno_medico_nombre As String, ByVal alumno_medico_direccion As String, ByVal alumno_medico_telefonos As String, ByVal alumno_medico_hospital As String, ByVal alumno_tipo_sangre As String, ByVal alumno_servicio_emergencia As Global.System.Nullable(Of Boolean), ByVal alumno_servicio_emergencia_afiliacion As String, ByVal alumno_servicio_emergencia_telefono As String, ByVal file_emergencia() As Byte, ByVal fecha_ultima_actualizacion As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(familia_id,Integer)
            If (codigo_alterno Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(codigo_alterno,String)
            End If
            If (alumno_nombres Is Nothing) Then
                Throw New Global.System.ArgumentNullException("alumno_nombres")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(alumno_nombres,String)
            End If
            If (alumno_apellidos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("alumno_apellidos")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(alumno_apellidos,String)
            End If
            If (alumno_fecha_nac.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(alumno_fecha_nac.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (alumno_fotografia Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(alumno_fotografia,Byte())
            End If
            If (alumno_direccion Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(alumno_direccion,String)
            End If
            If (alumno_email Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(alumno_email,String)
            End If
            If (religion_id.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(religion_id.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (nacionalidad_id.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(nacionalidad_id.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (alumno_medico_nombre Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(alumno_medico_nombre,String)
            End If
            If (alumno_medico_direccion Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(alumno_medico_direccion,String)
            End If
            If (alumno_medico_telefonos Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(alumno_medico_telefonos,String)
            End If
            If (alumno_medico_hospital Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(alumno_medico_hospital,String)
            End If
            If (alumno_tipo_sangre Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(alumno_tipo_sangre,String)
            End If
            If (alumno_servicio_emergencia.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(alumno_servicio_emergencia.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (alumno_servicio_emergencia_afiliacion Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(alumno_servicio_emergencia_afiliacion,String)
            End If
            If (alumno_servicio_emergencia_telefono Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(alumno_servicio_emergencia_telefono,String)
            End If
            If (file_emergencia Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(file_emergencia,Byte())
            End If
            If (fecha_ultima_actualizacion.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(fecha_ultima_actualizacion.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal familia_id As Integer, ByVal codigo_alterno As String, ByVal alumno_nombres As String, ByVal alumno_apellidos As String, ByVal alumno_fecha_nac As Global.System.Nullable(Of Date), ByVal alumno_fotografia() As Byte, ByVal alumno_direccion As String, ByVal alumno_email As String, ByVal religion_id As Global.System.Nullable(Of Short), ByVal nacionalidad_id As Global.System.Nullable(Of Short), ByVal alumno_medico_nombre As String, ByVal alumno_medico_direccion As String, ByVal alumno_medico_telefonos As String, ByVal alumno_medico_hospital As String, ByVal alumno_tipo_sangre As String, ByVal alumno_servicio_emergencia As Global.System.Nullable(Of Boolean), ByVal alumno_servicio_emergencia_afiliacion As String, ByVal alumno_servicio_emergencia_telefono As String, ByVal file_emergencia() As Byte, ByVal fecha_ultima_actualizacion As Global.System.Nullable(Of Date), ByVal Original_alumno_id As Integer, ByVal Original_familia_id As Integer, ByVal Original_codigo_alterno As String, ByVal Original_alumno_nombres As String, ByVal Original_alumno_apellidos As String, ByVal Original_alumno_fecha_nac As Global.System.Nullable(Of Date), ByVal Original_alumno_direccion As String, ByVal Original_alumno_email As String, ByVal Original_religion_id As Global.System.Nullable(Of Short), ByVal Original_nacionalidad_id As Global.System.Nullable(Of Short), ByVal Original_alumno_medico_nombre As String, ByVal Original_alumno_medico_direccion As String, ByVal Original_alumno_medico_telefonos As String, ByVal Original_alumno_medico_hospital As String, ByVal Original_alumno_tipo_sangre As String, ByVal Original_alumno_servicio_emergencia As Global.System.Nullable(Of Boolean), ByVal Original_alumno_servicio_emergencia_afiliacion As String, ByVal Original_alumno_servicio_emergencia_telefono As String, ByVal Original_fecha_ultima_actualizacion As Global.System.Nullable(Of Date), ByVal alumno_id As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(familia_id,Integer)
            If (codigo_alterno Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(codigo_alterno,String)
            End If
            If (alumno_nombres Is Nothing) Then
                Throw New Global.System.ArgumentNullException("alumno_nombres")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(alumno_nombres,String)
            End If
            If (alumno_apellidos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("alumno_apellidos")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(alumno_apellidos,String)
            End If
            If (alumno_fecha_nac.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(alumno_fecha_nac.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (alumno_fotografia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(alumno_fotografia,Byte())
            End If
            If (alumno_direccion Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(alumno_direccion,String)
            End If
            If (alumno_email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(alumno_email,String)
            End If
            If (religion_id.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(religion_id.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (nacionalidad_id.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(nacionalidad_id.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (alumno_medico_nombre Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(alumno_medico_nombre,String)
            End If
            If (alumno_medico_direccion Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(alumno_medico_direccion,String)
            End If
            If (alumno_medico_telefonos Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(alumno_medico_telefonos,String)
            End If
            If (alumno_medico_hospital Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(alumno_medico_hospital,String)
            End If
            If (alumno_tipo_sangre Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(alumno_tipo_sangre,String)
            End If
            If (alumno_servicio_emergencia.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(alumno_servicio_emergencia.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (alumno_servicio_emergencia_afiliacion Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(alumno_servicio_emergencia_afiliacion,String)
            End If
            If (alumno_servicio_emergencia_telefono Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(alumno_servicio_emergencia_telefono,String)
            End If
            If (file_emergencia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(file_emergencia,Byte())
            End If
            If (fecha_ultima_actualizacion.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(fecha_ultima_actualizacion.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_alumno_id,Integer)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_familia_id,Integer)
            If (Original_codigo_alterno Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_codigo_alterno,String)
            End If
            If (Original_alumno_nombres Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_alumno_nombres")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_alumno_nombres,String)
            End If
            If (Original_alumno_apellidos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_alumno_apellidos")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_alumno_apellidos,String)
            End If
            If (Original_alumno_fecha_nac.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_alumno_fecha_nac.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Original_alumno_direccion Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_alumno_direccion,String)
            End If
            If (Original_alumno_email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_alumno_email,String)
            End If
            If (Original_religion_id.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_religion_id.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Original_nacionalidad_id.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_nacionalidad_id.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Original_alumno_medico_nombre Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_alumno_medico_nombre,String)
            End If
            If (Original_alumno_medico_direccion Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_alumno_medico_direccion,String)
            End If
            If (Original_alumno_medico_telefonos Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_alumno_medico_telefonos,String)
            End If
            If (Original_alumno_medico_hospital Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_alumno_medico_hospital,String)
            End If
            If (Original_alumno_tipo_sangre Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_alumno_tipo_sangre,String)
            End If
            If (Original_alumno_servicio_emergencia.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_alumno_servicio_emergencia.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Original_alumno_servicio_emergencia_afiliacion Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_alumno_servicio_emergencia_afiliacion,String)
            End If
            If (Original_alumno_servicio_emergencia_telefono Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_alumno_servicio_emergencia_telefono,String)
            End If
            If (Original_fecha_ultima_actualizacion.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_fecha_ultima_actualizacion.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(alumno_id,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal familia_id As Integer, ByVal codigo_alterno As String, ByVal alumno_nombres As String, ByVal alumno_apellidos As String, ByVal alumno_fecha_nac As Global.System.Nullable(Of Date), ByVal alumno_fotografia() As Byte, ByVal alumno_direccion As String, ByVal alumno_email As String, ByVal religion_id As Global.System.Nullable(Of Short), ByVal nacionalidad_id As Global.System.Nullable(Of Short), ByVal alumno_medico_nombre As String, ByVal alumno_medico_direccion As String, ByVal alumno_medico_telefonos As String, ByVal alumno_medico_hospital As String, ByVal alumno_tipo_sangre As String, ByVal alumno_servicio_emergencia As Global.System.Nullable(Of Boolean), ByVal alumno_servicio_emergencia_afiliacion As String, ByVal alumno_servicio_emergencia_telefono As String, ByVal file_emergencia() As Byte, ByVal fecha_ultima_actualizacion As Global.System.Nullable(Of Date), ByVal Original_alumno_id As Integer, ByVal Original_familia_id As Integer, ByVal Original_codigo_alterno As String, ByVal Original_alumno_nombres As String, ByVal Original_alumno_apellidos As String, ByVal Original_alumno_fecha_nac As Global.System.Nullable(Of Date), ByVal Original_alumno_direccion As String, ByVal Original_alumno_email As String, ByVal Original_religion_id As Global.System.Nullable(Of Short), ByVal Original_nacionalidad_id As Global.System.Nullable(Of Short), ByVal Original_alumno_medico_nombre As String, ByVal Original_alumno_medico_direccion As String, ByVal Original_alumno_medico_telefonos As String, ByVal Original_alumno_medico_hospital As String, ByVal Original_alumno_tipo_sangre As String, ByVal Original_alumno_servicio_emergencia As Global.System.Nullable(Of Boolean), ByVal Original_alumno_servicio_emergencia_afiliacion As String, ByVal Original_alumno_servicio_emergencia_telefono As String, ByVal Original_fecha_ultima_actualizacion As Global.System.Nullable(Of Date)) As Integer
            Return Me.Update(familia_id, codigo_alterno, alumno_nombres, alumno_apellidos, alumno_fecha_nac, alumno_fotografia, alumno_direccion, alumno_email, religion_id, nacionalidad_id, alumno_medico_nombre, alumno_medico_direccion, alumno_medico_telefonos, alumno_medico_hospital, alumno_tipo_sangre, alumno_servicio_emergencia, alumno_servicio_emergencia_afiliacion, alumno_servicio_emergencia_telefono, file_emergencia, fecha_ultima_actualizacion, Original_alumno_id, Original_familia_id, Original_codigo_alterno, Original_alumno_nombres, Original_alumno_apellidos, Original_alumno_fecha_nac, Original_alumno_direccion, Original_alumno_email, Original_religion_id, Original_nacionalidad_id, Original_alumno_medico_nombre, Original_alumno_medico_direccion, Original_alumno_medico_telefonos, Original_alumno_medico_hospital, Original_alumno_tipo_sangre, Original_alumno_servicio_emergencia, Original_alumno_servicio_emergencia_afiliacion, Original_alumno_servicio_emergencia_telefono, Original_fecha_ultima_actualizacion, Original_alumno_id)
        End Function
    End Class
    
End Namespace
