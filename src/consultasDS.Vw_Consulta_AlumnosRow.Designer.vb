Option Strict Off
Option Explicit On

Partial Public Class consultasDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Vw_Consulta_Alumnos_DistinctDataTable
        Inherits Global.System.Data.TypedTableBase(Of Vw_Consulta_Alumnos_DistinctRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Vw_Consulta_Alumnos_DistinctRowDeleting(Me, New Vw_Consulta_Alumnos_DistinctRowChangeEvent(CType(e.Row,Vw_Consulta_Alumnos_DistinctRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVw_Consulta_Alumnos_DistinctRow(ByVal row As Vw_Consulta_Alumnos_DistinctRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As consultasDS = New consultasDS()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Vw_Consulta_Alumnos_DistinctDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Vw_Consulta_AlumnosRow
        Inherits Global.System.Data.DataRow
        
        Private tableVw_Consulta_Alumnos As Vw_Consulta_AlumnosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVw_Consulta_Alumnos = CType(Me.Table,Vw_Consulta_AlumnosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property alumno_id() As Integer
            Get
                Return CType(Me(Me.tableVw_Consulta_Alumnos.alumno_idColumn),Integer)
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos.alumno_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Grupo_Ciclo_Activo() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos.Grupo_Ciclo_ActivoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grupo_Ciclo_Activo' in table 'Vw_Consulta_Alumnos' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos.Grupo_Ciclo_ActivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Seccion_Ciclo_Activo() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos.Seccion_Ciclo_ActivoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Seccion_Ciclo_Activo' in table 'Vw_Consulta_Alumnos' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos.Seccion_Ciclo_ActivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property alumno_apellidos() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Alumnos.alumno_apellidosColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos.alumno_apellidosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property alumno_nombres() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Alumnos.alumno_nombresColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos.alumno_nombresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cod_alumno() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos.cod_alumnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cod_alumno' in table 'Vw_Consulta_Alumnos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos.cod_alumnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cod_fam() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos.cod_famColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cod_fam' in table 'Vw_Consulta_Alumnos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos.cod_famColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nombre_Padre() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos.Nombre_PadreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Padre' in table 'Vw_Consulta_Alumnos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos.Nombre_PadreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Celular_Padre() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos.Celular_PadreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Celular_Padre' in table 'Vw_Consulta_Alumnos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos.Celular_PadreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nombre_Madre() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos.Nombre_MadreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Madre' in table 'Vw_Consulta_Alumnos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos.Nombre_MadreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Celular_Madre() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos.Celular_MadreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Celular_Madre' in table 'Vw_Consulta_Alumnos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos.Celular_MadreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nombre_Encargado() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos.Nombre_EncargadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Encargado' in table 'Vw_Consulta_Alumnos' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos.Nombre_EncargadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Celular_Encargado() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos.Celular_EncargadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Celular_Encargado' in table 'Vw_Consulta_Alumnos' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos.Celular_EncargadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ciclo_dsc() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos.ciclo_dscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ciclo_dsc' in table 'Vw_Consulta_Alumnos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos.ciclo_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ciclo_id() As Short
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos.ciclo_idColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ciclo_id' in table 'Vw_Consulta_Alumnos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos.ciclo_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property madre_email() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos.madre_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'madre_email' in table 'Vw_Consulta_Alumnos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos.madre_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property padre_email() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos.padre_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'padre_email' in table 'Vw_Consulta_Alumnos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos.padre_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property encargado_email() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos.encargado_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'encargado_email' in table 'Vw_Consulta_Alumnos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos.encargado_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property alumno_fecha_nac() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos.alumno_fecha_nacColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alumno_fecha_nac' in table 'Vw_Consulta_Alumnos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos.alumno_fecha_nacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property modalidad_dsc() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Alumnos.modalidad_dscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'modalidad_dsc' in table 'Vw_Consulta_Alumnos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Alumnos.modalidad_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGrupo_Ciclo_ActivoNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos.Grupo_Ciclo_ActivoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGrupo_Ciclo_ActivoNull()
            Me(Me.tableVw_Consulta_Alumnos.Grupo_Ciclo_ActivoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSeccion_Ciclo_ActivoNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos.Seccion_Ciclo_ActivoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSeccion_Ciclo_ActivoNull()
            Me(Me.tableVw_Consulta_Alumnos.Seccion_Ciclo_ActivoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscod_alumnoNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos.cod_alumnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcod_alumnoNull()
            Me(Me.tableVw_Consulta_Alumnos.cod_alumnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscod_famNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos.cod_famColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcod_famNull()
            Me(Me.tableVw_Consulta_Alumnos.cod_famColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNombre_PadreNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos.Nombre_PadreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNombre_PadreNull()
            Me(Me.tableVw_Consulta_Alumnos.Nombre_PadreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCelular_PadreNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos.Celular_PadreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCelular_PadreNull()
            Me(Me.tableVw_Consulta_Alumnos.Celular_PadreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNombre_MadreNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos.Nombre_MadreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNombre_MadreNull()
            Me(Me.tableVw_Consulta_Alumnos.Nombre_MadreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCelular_MadreNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos.Celular_MadreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCelular_MadreNull()
            Me(Me.tableVw_Consulta_Alumnos.Celular_MadreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNombre_EncargadoNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos.Nombre_EncargadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNombre_EncargadoNull()
            Me(Me.tableVw_Consulta_Alumnos.Nombre_EncargadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCelular_EncargadoNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos.Celular_EncargadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCelular_EncargadoNull()
            Me(Me.tableVw_Consulta_Alumnos.Celular_EncargadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isciclo_dscNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos.ciclo_dscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setciclo_dscNull()
            Me(Me.tableVw_Consulta_Alumnos.ciclo_dscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isciclo_idNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Alumnos.ciclo_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setciclo_idNull()
            Me(Me.tableVw_Consulta_Alumnos.ciclo_idColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
