Namespace configuracionGeneralDSTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ConceptosTableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As System.Data.SqlClient.SqlConnection
        
        Private _transaction As System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Protected Friend ReadOnly Property Adapter() As System.Data.SqlClient.SqlDataAdapter
			Get
				If (Me._adapter Is Nothing) Then
					Me.InitAdapter
				End If
				Return Me._adapter
			End Get
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Friend Property Connection() As System.Data.SqlClient.SqlConnection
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
						CType(Me.CommandCollection(i),System.Data.SqlClient.SqlCommand).Connection = value
					End If
					i = (i + 1)
				Loop
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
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
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Protected ReadOnly Property CommandCollection() As System.Data.SqlClient.SqlCommand()
			Get
				If (Me._commandCollection Is Nothing) Then
					Me.InitCommandCollection
				End If
				Return Me._commandCollection
			End Get
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property ClearBeforeFill() As Boolean
			Get
				Return Me._clearBeforeFill
			End Get
			Set
				Me._clearBeforeFill = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Private Sub InitAdapter()
			Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
			Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
			tableMapping.SourceTable = "Table"
			tableMapping.DataSetTable = "Conceptos"
			tableMapping.ColumnMappings.Add("concepto_id", "concepto_id")
			tableMapping.ColumnMappings.Add("concepto_dsc", "concepto_dsc")
			tableMapping.ColumnMappings.Add("concepto_caja", "concepto_caja")
			tableMapping.ColumnMappings.Add("sujeto_mora", "sujeto_mora")
			tableMapping.ColumnMappings.Add("emite_documento", "emite_documento")
			tableMapping.ColumnMappings.Add("empresa_id", "empresa_id")
			tableMapping.ColumnMappings.Add("tipo_doc_id", "tipo_doc_id")
			Me._adapter.TableMappings.Add(tableMapping)
			Me._adapter.DeleteCommand = New System.Data.SqlClient.SqlCommand()
			Me._adapter.DeleteCommand.Connection = Me.Connection
			Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Conceptos] WHERE (([concepto_id] = @Original_concepto_id) AND ((@IsN"& _ 
				"ull_concepto_dsc = 1 AND [concepto_dsc] IS NULL) OR ([concepto_dsc] = @Original_"& _ 
				"concepto_dsc)) AND ((@IsNull_concepto_caja = 1 AND [concepto_caja] IS NULL) OR ("& _ 
				"[concepto_caja] = @Original_concepto_caja)) AND ((@IsNull_sujeto_mora = 1 AND [su"& _ 
				"jeto_mora] IS NULL) OR ([sujeto_mora] = @Original_sujeto_mora)) AND ((@IsNull_em"& _ 
				"ite_documento = 1 AND [emite_documento] IS NULL) OR ([emite_documento] = @Origina"& _ 
				"l_emite_documento)) AND ((@IsNull_empresa_id = 1 AND [empresa_id] IS NULL) OR ([e"& _ 
				"mpresa_id] = @Original_empresa_id)) AND ((@IsNull_tipo_doc_id = 1 AND [tipo_doc_i"& _ 
				"d] IS NULL) OR ([tipo_doc_id] = @Original_tipo_doc_id)))"
			Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
			Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_concepto_id", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "concepto_id", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_concepto_dsc", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "concepto_dsc", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_concepto_dsc", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "concepto_dsc", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_concepto_caja", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "concepto_caja", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_concepto_caja", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "concepto_caja", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_sujeto_mora", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "sujeto_mora", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_sujeto_mora", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "sujeto_mora", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_emite_documento", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "emite_documento", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_emite_documento", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "emite_documento", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_empresa_id", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "empresa_id", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_empresa_id", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "empresa_id", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_tipo_doc_id", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "tipo_doc_id", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_tipo_doc_id", System.Data.SqlDbType.[Char], 0, System.Data.ParameterDirection.Input, 0, 0, "tipo_doc_id", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand = New System.Data.SqlClient.SqlCommand()
			Me._adapter.InsertCommand.Connection = Me.Connection
			Me._adapter.InsertCommand.CommandText = "INSERT INTO [Conceptos] ([concepto_dsc], [concepto_caja], [sujeto_mora], [emite_d"& _ 
				"ocumento], [empresa_id], [tipo_doc_id]) VALUES (@concepto_dsc, @concepto_caja, @"& _ 
				"sujeto_mora, @emite_documento, @empresa_id, @tipo_doc_id);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT concepto_id, concepto_ds"& _ 
				"c, concepto_caja, sujeto_mora, emite_documento, empresa_id, tipo_doc_id FROM Con"& _ 
				"ceptos WHERE (concepto_id = SCOPE_IDENTITY())"
			Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
			Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@concepto_dsc", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "concepto_dsc", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@concepto_caja", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "concepto_caja", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sujeto_mora", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "sujeto_mora", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@emite_documento", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "emite_documento", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@empresa_id", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "empresa_id", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tipo_doc_id", System.Data.SqlDbType.[Char], 0, System.Data.ParameterDirection.Input, 0, 0, "tipo_doc_id", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand = New System.Data.SqlClient.SqlCommand()
			Me._adapter.UpdateCommand.Connection = Me.Connection
			Me._adapter.UpdateCommand.CommandText = "UPDATE [Conceptos] SET [concepto_dsc] = @concepto_dsc, [concepto_caja] = @concept"& _ 
				"o_caja, [sujeto_mora] = @sujeto_mora, [emite_documento] = @emite_documento, [empr"& _ 
				"esa_id] = @empresa_id, [tipo_doc_id] = @tipo_doc_id WHERE (([concepto_id] = @Ori"& _ 
				"ginal_concepto_id) AND ((@IsNull_concepto_dsc = 1 AND [concepto_dsc] IS NULL) OR"& _ 
				" ([concepto_dsc] = @Original_concepto_dsc)) AND ((@IsNull_concepto_caja = 1 AND "& _ 
				"[concepto_caja] IS NULL) OR ([concepto_caja] = @Original_concepto_caja)) AND ((@"& _ 
				"IsNull_sujeto_mora = 1 AND [sujeto_mora] IS NULL) OR ([sujeto_mora] = @Original_"& _ 
				"sujeto_mora)) AND ((@IsNull_emite_documento = 1 AND [emite_documento] IS NULL) O"& _ 
				"R ([emite_documento] = @Original_emite_documento)) AND ((@IsNull_empresa_id = 1 "& _ 
				"AND [empresa_id] IS NULL) OR ([empresa_id] = @Original_empresa_id)) AND ((@IsNul"& _ 
				"l_tipo_doc_id = 1 AND [tipo_doc_id] IS NULL) OR ([tipo_doc_id] = @Original_tipo_"& _ 
				"doc_id)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT concepto_id, concepto_dsc, concepto_caja, sujeto_mora, emite_docume"& _ 
				"nto, empresa_id, tipo_doc_id FROM Conceptos WHERE (concepto_id = @concepto_id)"
			Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
			Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@concepto_dsc", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "concepto_dsc", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@concepto_caja", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "concepto_caja", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sujeto_mora", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "sujeto_mora", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@emite_documento", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "emite_documento", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@empresa_id", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "empresa_id", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@tipo_doc_id", System.Data.SqlDbType.[Char], 0, System.Data.ParameterDirection.Input, 0, 0, "tipo_doc_id", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_concepto_id", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "concepto_id", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_concepto_dsc", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "concepto_dsc", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_concepto_dsc", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "concepto_dsc", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_concepto_caja", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "concepto_caja", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_concepto_caja", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "concepto_caja", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_sujeto_mora", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "sujeto_mora", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_sujeto_mora", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "sujeto_mora", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_emite_documento", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "emite_documento", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_emite_documento", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "emite_documento", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_empresa_id", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "empresa_id", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_empresa_id", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "empresa_id", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_tipo_doc_id", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "tipo_doc_id", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_tipo_doc_id", System.Data.SqlDbType.[Char], 0, System.Data.ParameterDirection.Input, 0, 0, "tipo_doc_id", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@concepto_id", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 0, 0, "concepto_id", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
		End Sub
        
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Private Sub InitConnection()
			Me._connection = New System.Data.SqlClient.SqlConnection()
			Me._connection.ConnectionString = Global.garsaza.My.MySettings.Default.garsazaCS
		End Sub
        
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Private Sub InitCommandCollection()
			Me._commandCollection = New System.Data.SqlClient.SqlCommand(0) {}
			Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand()
			Me._commandCollection(0).Connection = Me.Connection
			Me._commandCollection(0).CommandText = "SELECT        concepto_id, concepto_dsc, concepto_caja, sujeto_mora, emite_documen"& _ 
				"to, empresa_id, tipo_doc_id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Conceptos"
			Me._commandCollection(0).CommandType = System.Data.CommandType.Text
		End Sub
        
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
		Public Overloads Overridable Function Fill(ByVal dataTable As configuracionGeneralDS.ConceptosDataTable) As Integer
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			If (Me.ClearBeforeFill = true) Then
				dataTable.Clear
			End If
			Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
			Return returnValue
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
		Public Overloads Overridable Function GetData() As configuracionGeneralDS.ConceptosDataTable
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			Dim dataTable As configuracionGeneralDS.ConceptosDataTable = New configuracionGeneralDS.ConceptosDataTable()
			Me.Adapter.Fill(dataTable)
			Return dataTable
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataTable As configuracionGeneralDS.ConceptosDataTable) As Integer
			Return Me.Adapter.Update(dataTable)
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataSet As configuracionGeneralDS) As Integer
			Return Me.Adapter.Update(dataSet, "Conceptos")
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
			Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
		 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
			Return Me.Adapter.Update(dataRows)
		End Function
	End Class
	
End Namespace
