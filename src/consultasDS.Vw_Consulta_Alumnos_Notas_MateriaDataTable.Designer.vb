Option Strict Off
Option Explicit On

Partial Public Class consultasDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Vw_Consulta_Alumnos_Notas_AspectoDataTable
        Inherits Global.System.Data.TypedTableBase(Of Vw_Consulta_Alumnos_Notas_AspectoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Vw_Consulta_Alumnos_Notas_AspectoRowChangingEvent) Is Nothing) Then
                RaiseEvent Vw_Consulta_Alumnos_Notas_AspectoRowChanging(Me, New Vw_Consulta_Alumnos_Notas_AspectoRowChangeEvent(CType(e.Row,Vw_Consulta_Alumnos_Notas_AspectoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Vw_Consulta_Alumnos_Notas_AspectoRowDeletedEvent) Is Nothing) Then
                RaiseEvent Vw_Consulta_Alumnos_Notas_AspectoRowDeleted(Me, New Vw_Consulta_Alumnos_Notas_AspectoRowChangeEvent(CType(e.Row,Vw_Consulta_Alumnos_Notas_AspectoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Vw_Consulta_Alumnos_Notas_AspectoRowDeletingEvent) Is Nothing) Then
                RaiseEvent Vw_Consulta_Alumnos_Notas_AspectoRowDeleting(Me, New Vw_Consulta_Alumnos_Notas_AspectoRowChangeEvent(CType(e.Row,Vw_Consulta_Alumnos_Notas_AspectoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVw_Consulta_Alumnos_Notas_AspectoRow(ByVal row As Vw_Consulta_Alumnos_Notas_AspectoRow)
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
            attribute2.FixedValue = "Vw_Consulta_Alumnos_Notas_AspectoDataTable"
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
        
        Private Sub Vw_Consulta_Alumnos_Notas_AspectoDataTable_Vw_Consulta_Alumnos_Notas_AspectoRowChanging(ByVal sender As System.Object, ByVal e As Vw_Consulta_Alumnos_Notas_AspectoRowChangeEvent) Handles Me.Vw_Consulta_Alumnos_Notas_AspectoRowChanging

        End Sub

    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Vw_Consulta_Alumnos_Notas_MateriaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Vw_Consulta_Alumnos_Notas_MateriaRow)
        
        Private columnciclo_id As Global.System.Data.DataColumn
        
        Private columngrupo_dsc As Global.System.Data.DataColumn
        
        Private columnseccion As Global.System.Data.DataColumn
        
        Private columnnombre_alumno As Global.System.Data.DataColumn
        
        Private columnmateria_dsc As Global.System.Data.DataColumn
        
        Private columnp1_nota As Global.System.Data.DataColumn
        
        Private columnp2_nota As Global.System.Data.DataColumn
        
        Private columnp3_nota As Global.System.Data.DataColumn
        
        Private columnp4_nota As Global.System.Data.DataColumn
        
        Private columnNota_Anual As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Vw_Consulta_Alumnos_Notas_Materia"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ciclo_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnciclo_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grupo_dscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrupo_dsc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property seccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnseccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nombre_alumnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnombre_alumno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property materia_dscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmateria_dsc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property p1_notaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp1_nota
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property p2_notaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp2_nota
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property p3_notaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp3_nota
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property p4_notaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp4_nota
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nota_AnualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNota_Anual
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Vw_Consulta_Alumnos_Notas_MateriaRow
            Get
                Return CType(Me.Rows(index),Vw_Consulta_Alumnos_Notas_MateriaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Consulta_Alumnos_Notas_MateriaRowChanging As Vw_Consulta_Alumnos_Notas_MateriaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Consulta_Alumnos_Notas_MateriaRowChanged As Vw_Consulta_Alumnos_Notas_MateriaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Consulta_Alumnos_Notas_MateriaRowDeleting As Vw_Consulta_Alumnos_Notas_MateriaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Consulta_Alumnos_Notas_MateriaRowDeleted As Vw_Consulta_Alumnos_Notas_MateriaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVw_Consulta_Alumnos_Notas_MateriaRow(ByVal row As Vw_Consulta_Alumnos_Notas_MateriaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVw_Consulta_Alumnos_Notas_MateriaRow(ByVal ciclo_id As String, ByVal grupo_dsc As String, ByVal seccion As String, ByVal nombre_alumno As String, ByVal materia_dsc As String, ByVal p1_nota As Decimal, ByVal p2_nota As Decimal, ByVal p3_nota As Decimal, ByVal p4_nota As Decimal, ByVal Nota_Anual As Decimal) As Vw_Consulta_Alumnos_Notas_MateriaRow
            Dim rowVw_Consulta_Alumnos_Notas_MateriaRow As Vw_Consulta_Alumnos_Notas_MateriaRow = CType(Me.NewRow,Vw_Consulta_Alumnos_Notas_MateriaRow)
            Dim columnValuesArray() As Object = New Object() {ciclo_id, grupo_dsc, seccion, nombre_alumno, materia_dsc, p1_nota, p2_nota, p3_nota, p4_nota, Nota_Anual}
            rowVw_Consulta_Alumnos_Notas_MateriaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVw_Consulta_Alumnos_Notas_MateriaRow)
            Return rowVw_Consulta_Alumnos_Notas_MateriaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Vw_Consulta_Alumnos_Notas_MateriaDataTable = CType(MyBase.Clone,Vw_Consulta_Alumnos_Notas_MateriaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Vw_Consulta_Alumnos_Notas_MateriaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnciclo_id = MyBase.Columns("ciclo_id")
            Me.columngrupo_dsc = MyBase.Columns("grupo_dsc")
            Me.columnseccion = MyBase.Columns("seccion")
            Me.columnnombre_alumno = MyBase.Columns("nombre_alumno")
            Me.columnmateria_dsc = MyBase.Columns("materia_dsc")
            Me.columnp1_nota = MyBase.Columns("p1_nota")
            Me.columnp2_nota = MyBase.Columns("p2_nota")
            Me.columnp3_nota = MyBase.Columns("p3_nota")
            Me.columnp4_nota = MyBase.Columns("p4_nota")
            Me.columnNota_Anual = MyBase.Columns("Nota_Anual")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnciclo_id = New Global.System.Data.DataColumn("ciclo_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnciclo_id)
            Me.columngrupo_dsc = New Global.System.Data.DataColumn("grupo_dsc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrupo_dsc)
            Me.columnseccion = New Global.System.Data.DataColumn("seccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseccion)
            Me.columnnombre_alumno = New Global.System.Data.DataColumn("nombre_alumno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombre_alumno)
            Me.columnmateria_dsc = New Global.System.Data.DataColumn("materia_dsc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmateria_dsc)
            Me.columnp1_nota = New Global.System.Data.DataColumn("p1_nota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp1_nota)
            Me.columnp2_nota = New Global.System.Data.DataColumn("p2_nota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp2_nota)
            Me.columnp3_nota = New Global.System.Data.DataColumn("p3_nota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp3_nota)
            Me.columnp4_nota = New Global.System.Data.DataColumn("p4_nota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp4_nota)
            Me.columnNota_Anual = New Global.System.Data.DataColumn("Nota_Anual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNota_Anual)
            Me.columnciclo_id.MaxLength = 25
            Me.columngrupo_dsc.AllowDBNull = false
            Me.columngrupo_dsc.MaxLength = 150
            Me.columnseccion.MaxLength = 1
            Me.columnnombre_alumno.AllowDBNull = false
            Me.columnnombre_alumno.MaxLength = 151
            Me.columnmateria_dsc.AllowDBNull = false
            Me.columnmateria_dsc.MaxLength = 150
            Me.columnNota_Anual.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVw_Consulta_Alumnos_Notas_MateriaRow() As Vw_Consulta_Alumnos_Notas_MateriaRow
            Return CType(Me.NewRow,Vw_Consulta_Alumnos_Notas_MateriaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Vw_Consulta_Alumnos_Notas_MateriaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Vw_Consulta_Alumnos_Notas_MateriaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Vw_Consulta_Alumnos_Notas_MateriaRowChangedEvent) Is Nothing) Then
                RaiseEvent Vw_Consulta_Alumnos_Notas_MateriaRowChanged(Me, New Vw_Consulta_Alumnos_Notas_MateriaRowChangeEvent(CType(e.Row,Vw_Consulta_Alumnos_Notas_MateriaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Vw_Consulta_Alumnos_Notas_MateriaRowChangingEvent) Is Nothing) Then
                RaiseEvent Vw_Consulta_Alumnos_Notas_MateriaRowChanging(Me, New Vw_Consulta_Alumnos_Notas_MateriaRowChangeEvent(CType(e.Row,Vw_Consulta_Alumnos_Notas_MateriaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Vw_Consulta_Alumnos_Notas_MateriaRowDeletedEvent) Is Nothing) Then
                RaiseEvent Vw_Consulta_Alumnos_Notas_MateriaRowDeleted(Me, New Vw_Consulta_Alumnos_Notas_MateriaRowChangeEvent(CType(e.Row,Vw_Consulta_Alumnos_Notas_MateriaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Vw_Consulta_Alumnos_Notas_MateriaRowDeletingEvent) Is Nothing) Then
                RaiseEvent Vw_Consulta_Alumnos_Notas_MateriaRowDeleting(Me, New Vw_Consulta_Alumnos_Notas_MateriaRowChangeEvent(CType(e.Row,Vw_Consulta_Alumnos_Notas_MateriaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVw_Consulta_Alumnos_Notas_MateriaRow(ByVal row As Vw_Consulta_Alumnos_Notas_MateriaRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
