Option Strict Off
Option Explicit On

Partial Public Class tareasAlumnosDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Vw_Consulta_Alumnos_Tareas_EntregadasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Vw_Consulta_Alumnos_Tareas_EntregadasRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P4_N4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4_N4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P4_N5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4_N5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P4_N6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4_N6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P4_N7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4_N7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P4_N8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4_N8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P4_N9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4_N9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P4_N10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP4_N10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nombre_AlumnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Alumno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grupo_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrupo_id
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
        Public ReadOnly Property grupo_dscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrupo_dsc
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Vw_Consulta_Alumnos_Tareas_EntregadasRow
            Get
                Return CType(Me.Rows(index),Vw_Consulta_Alumnos_Tareas_EntregadasRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Consulta_Alumnos_Tareas_EntregadasRowChanging As Vw_Consulta_Alumnos_Tareas_EntregadasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Consulta_Alumnos_Tareas_EntregadasRowChanged As Vw_Consulta_Alumnos_Tareas_EntregadasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Consulta_Alumnos_Tareas_EntregadasRowDeleting As Vw_Consulta_Alumnos_Tareas_EntregadasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Vw_Consulta_Alumnos_Tareas_EntregadasRowDeleted As Vw_Consulta_Alumnos_Tareas_EntregadasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVw_Consulta_Alumnos_Tareas_EntregadasRow(ByVal row As Vw_Consulta_Alumnos_Tareas_EntregadasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVw_Consulta_Alumnos_Tareas_EntregadasRow( _
                    ByVal evaluacion_id As Decimal,  _
                    ByVal aspecto_mat_id As Decimal,  _
                    ByVal inscripcion_id As Decimal,  _
                    ByVal P1_N1 As Integer,  _
                    ByVal P1_N2 As Integer,  _
                    ByVal P1_N3 As Integer,  _
                    ByVal P1_N4 As Integer,  _
                    ByVal P1_N5 As Integer,  _
                    ByVal P1_N6 As Integer,  _
                    ByVal P1_N7 As Integer,  _
                    ByVal P1_N8 As Integer,  _
                    ByVal P1_N9 As Integer,  _
                    ByVal P1_N10 As Integer,  _
                    ByVal P2_N1 As Integer,  _
                    ByVal P2_N2 As Integer,  _
                    ByVal P2_N3 As Integer,  _
                    ByVal P2_N4 As Integer,  _
                    ByVal P2_N5 As Integer,  _
                    ByVal P2_N6 As Integer,  _
                    ByVal P2_N7 As Integer,  _
                    ByVal P2_N8 As Integer,  _
                    ByVal P2_N9 As Integer,  _
                    ByVal P2_N10 As Integer,  _
                    ByVal P3_N1 As Integer,  _
                    ByVal P3_N2 As Integer,  _
                    ByVal P3_N3 As Integer,  _
                    ByVal P3_N4 As Integer,  _
                    ByVal P3_N5 As Integer,  _
                    ByVal P3_N6 As Integer,  _
                    ByVal P3_N7 As Integer,  _
                    ByVal P3_N8 As Integer,  _
                    ByVal P3_N9 As Integer,  _
                    ByVal P3_N10 As Integer,  _
                    ByVal P4_N1 As Integer,  _
                    ByVal P4_N2 As Integer,  _
                    ByVal P4_N3 As Integer,  _
                    ByVal P4_N4 As Integer,  _
                    ByVal P4_N5 As Integer,  _
                    ByVal P4_N6 As Integer,  _
                    ByVal P4_N7 As Integer,  _
                    ByVal P4_N8 As Integer,  _
                    ByVal P4_N9 As Integer,  _
                    ByVal P4_N10 As Integer,  _
                    ByVal Nombre_Alumno As String,  _
                    ByVal grupo_id As Integer,  _
                    ByVal seccion As String,  _
                    ByVal grupo_dsc As String) As Vw_Consulta_Alumnos_Tareas_EntregadasRow
            Dim rowVw_Consulta_Alumnos_Tareas_EntregadasRow As Vw_Consulta_Alumnos_Tareas_EntregadasRow = CType(Me.NewRow,Vw_Consulta_Alumnos_Tareas_EntregadasRow)
            Dim columnValuesArray() As Object = New Object() {evaluacion_id, aspecto_mat_id, inscripcion_id, P1_N1, P1_N2, P1_N3, P1_N4, P1_N5, P1_N6, P1_N7, P1_N8, P1_N9, P1_N10, P2_N1, P2_N2, P2_N3, P2_N4, P2_N5, P2_N6, P2_N7, P2_N8, P2_N9, P2_N10, P3_N1, P3_N2, P3_N3, P3_N4, P3_N5, P3_N6, P3_N7, P3_N8, P3_N9, P3_N10, P4_N1, P4_N2, P4_N3, P4_N4, P4_N5, P4_N6, P4_N7, P4_N8, P4_N9, P4_N10, Nombre_Alumno, grupo_id, seccion, grupo_dsc}
            rowVw_Consulta_Alumnos_Tareas_EntregadasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVw_Consulta_Alumnos_Tareas_EntregadasRow)
            Return rowVw_Consulta_Alumnos_Tareas_EntregadasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByevaluacion_id(ByVal evaluacion_id As Decimal) As Vw_Consulta_Alumnos_Tareas_EntregadasRow
            Return CType(Me.Rows.Find(New Object() {evaluacion_id}),Vw_Consulta_Alumnos_Tareas_EntregadasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Vw_Consulta_Alumnos_Tareas_EntregadasDataTable = CType(MyBase.Clone,Vw_Consulta_Alumnos_Tareas_EntregadasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Vw_Consulta_Alumnos_Tareas_EntregadasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnevaluacion_id = MyBase.Columns("evaluacion_id")
            Me.columnaspecto_mat_id = MyBase.Columns("aspecto_mat_id")
            Me.columninscripcion_id = MyBase.Columns("inscripcion_id")
            Me.columnP1_N1 = MyBase.Columns("P1_N1")
            Me.columnP1_N2 = MyBase.Columns("P1_N2")
            Me.columnP1_N3 = MyBase.Columns("P1_N3")
            Me.columnP1_N4 = MyBase.Columns("P1_N4")
            Me.columnP1_N5 = MyBase.Columns("P1_N5")
            Me.columnP1_N6 = MyBase.Columns("P1_N6")
            Me.columnP1_N7 = MyBase.Columns("P1_N7")
            Me.columnP1_N8 = MyBase.Columns("P1_N8")
            Me.columnP1_N9 = MyBase.Columns("P1_N9")
            Me.columnP1_N10 = MyBase.Columns("P1_N10")
            Me.columnP2_N1 = MyBase.Columns("P2_N1")
            Me.columnP2_N2 = MyBase.Columns("P2_N2")
            Me.columnP2_N3 = MyBase.Columns("P2_N3")
            Me.columnP2_N4 = MyBase.Columns("P2_N4")
            Me.columnP2_N5 = MyBase.Columns("P2_N5")
            Me.columnP2_N6 = MyBase.Columns("P2_N6")
            Me.columnP2_N7 = MyBase.Columns("P2_N7")
            Me.columnP2_N8 = MyBase.Columns("P2_N8")
            Me.columnP2_N9 = MyBase.Columns("P2_N9")
            Me.columnP2_N10 = MyBase.Columns("P2_N10")
            Me.columnP3_N1 = MyBase.Columns("P3_N1")
            Me.columnP3_N2 = MyBase.Columns("P3_N2")
            Me.columnP3_N3 = MyBase.Columns("P3_N3")
            Me.columnP3_N4 = MyBase.Columns("P3_N4")
            Me.columnP3_N5 = MyBase.Columns("P3_N5")
            Me.columnP3_N6 = MyBase.Columns("P3_N6")
            Me.columnP3_N7 = MyBase.Columns("P3_N7")
            Me.columnP3_N8 = MyBase.Columns("P3_N8")
            Me.columnP3_N9 = MyBase.Columns("P3_N9")
            Me.columnP3_N10 = MyBase.Columns("P3_N10")
            Me.columnP4_N1 = MyBase.Columns("P4_N1")
            Me.columnP4_N2 = MyBase.Columns("P4_N2")
            Me.columnP4_N3 = MyBase.Columns("P4_N3")
            Me.columnP4_N4 = MyBase.Columns("P4_N4")
            Me.columnP4_N5 = MyBase.Columns("P4_N5")
            Me.columnP4_N6 = MyBase.Columns("P4_N6")
            Me.columnP4_N7 = MyBase.Columns("P4_N7")
            Me.columnP4_N8 = MyBase.Columns("P4_N8")
            Me.columnP4_N9 = MyBase.Columns("P4_N9")
            Me.columnP4_N10 = MyBase.Columns("P4_N10")
            Me.columnNombre_Alumno = MyBase.Columns("Nombre_Alumno")
            Me.columngrupo_id = MyBase.Columns("grupo_id")
            Me.columnseccion = MyBase.Columns("seccion")
            Me.columngrupo_dsc = MyBase.Columns("grupo_dsc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnevaluacion_id = New Global.System.Data.DataColumn("evaluacion_id", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevaluacion_id)
            Me.columnaspecto_mat_id = New Global.System.Data.DataColumn("aspecto_mat_id", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaspecto_mat_id)
            Me.columninscripcion_id = New Global.System.Data.DataColumn("inscripcion_id", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninscripcion_id)
            Me.columnP1_N1 = New Global.System.Data.DataColumn("P1_N1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_N1)
            Me.columnP1_N2 = New Global.System.Data.DataColumn("P1_N2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_N2)
            Me.columnP1_N3 = New Global.System.Data.DataColumn("P1_N3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_N3)
            Me.columnP1_N4 = New Global.System.Data.DataColumn("P1_N4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_N4)
            Me.columnP1_N5 = New Global.System.Data.DataColumn("P1_N5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_N5)
            Me.columnP1_N6 = New Global.System.Data.DataColumn("P1_N6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_N6)
            Me.columnP1_N7 = New Global.System.Data.DataColumn("P1_N7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_N7)
            Me.columnP1_N8 = New Global.System.Data.DataColumn("P1_N8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_N8)
            Me.columnP1_N9 = New Global.System.Data.DataColumn("P1_N9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_N9)
            Me.columnP1_N10 = New Global.System.Data.DataColumn("P1_N10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP1_N10)
            Me.columnP2_N1 = New Global.System.Data.DataColumn("P2_N1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_N1)
            Me.columnP2_N2 = New Global.System.Data.DataColumn("P2_N2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_N2)
            Me.columnP2_N3 = New Global.System.Data.DataColumn("P2_N3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_N3)
            Me.columnP2_N4 = New Global.System.Data.DataColumn("P2_N4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_N4)
            Me.columnP2_N5 = New Global.System.Data.DataColumn("P2_N5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_N5)
            Me.columnP2_N6 = New Global.System.Data.DataColumn("P2_N6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_N6)
            Me.columnP2_N7 = New Global.System.Data.DataColumn("P2_N7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_N7)
            Me.columnP2_N8 = New Global.System.Data.DataColumn("P2_N8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_N8)
            Me.columnP2_N9 = New Global.System.Data.DataColumn("P2_N9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_N9)
            Me.columnP2_N10 = New Global.System.Data.DataColumn("P2_N10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP2_N10)
            Me.columnP3_N1 = New Global.System.Data.DataColumn("P3_N1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3_N1)
            Me.columnP3_N2 = New Global.System.Data.DataColumn("P3_N2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3_N2)
            Me.columnP3_N3 = New Global.System.Data.DataColumn("P3_N3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3_N3)
            Me.columnP3_N4 = New Global.System.Data.DataColumn("P3_N4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3_N4)
            Me.columnP3_N5 = New Global.System.Data.DataColumn("P3_N5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3_N5)
            Me.columnP3_N6 = New Global.System.Data.DataColumn("P3_N6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3_N6)
            Me.columnP3_N7 = New Global.System.Data.DataColumn("P3_N7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3_N7)
            Me.columnP3_N8 = New Global.System.Data.DataColumn("P3_N8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3_N8)
            Me.columnP3_N9 = New Global.System.Data.DataColumn("P3_N9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3_N9)
            Me.columnP3_N10 = New Global.System.Data.DataColumn("P3_N10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP3_N10)
            Me.columnP4_N1 = New Global.System.Data.DataColumn("P4_N1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4_N1)
            Me.columnP4_N2 = New Global.System.Data.DataColumn("P4_N2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4_N2)
            Me.columnP4_N3 = New Global.System.Data.DataColumn("P4_N3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4_N3)
            Me.columnP4_N4 = New Global.System.Data.DataColumn("P4_N4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4_N4)
            Me.columnP4_N5 = New Global.System.Data.DataColumn("P4_N5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4_N5)
            Me.columnP4_N6 = New Global.System.Data.DataColumn("P4_N6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4_N6)
            Me.columnP4_N7 = New Global.System.Data.DataColumn("P4_N7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4_N7)
            Me.columnP4_N8 = New Global.System.Data.DataColumn("P4_N8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4_N8)
            Me.columnP4_N9 = New Global.System.Data.DataColumn("P4_N9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4_N9)
            Me.columnP4_N10 = New Global.System.Data.DataColumn("P4_N10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP4_N10)
            Me.columnNombre_Alumno = New Global.System.Data.DataColumn("Nombre_Alumno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Alumno)
            Me.columngrupo_id = New Global.System.Data.DataColumn("grupo_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrupo_id)
            Me.columnseccion = New Global.System.Data.DataColumn("seccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseccion)
            Me.columngrupo_dsc = New Global.System.Data.DataColumn("grupo_dsc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrupo_dsc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnevaluacion_id}, true))
            Me.columnevaluacion_id.AllowDBNull = false
            Me.columnevaluacion_id.Unique = true
            Me.columnP1_N1.ReadOnly = true
            Me.columnP1_N2.ReadOnly = true
            Me.columnP1_N3.ReadOnly = true
            Me.columnP1_N4.ReadOnly = true
            Me.columnP1_N5.ReadOnly = true
            Me.columnP1_N6.ReadOnly = true
            Me.columnP1_N7.ReadOnly = true
            Me.columnP1_N8.ReadOnly = true
            Me.columnP1_N9.ReadOnly = true
            Me.columnP1_N10.ReadOnly = true
            Me.columnP2_N1.ReadOnly = true
            Me.columnP2_N2.ReadOnly = true
            Me.columnP2_N3.ReadOnly = true
            Me.columnP2_N4.ReadOnly = true
            Me.columnP2_N5.ReadOnly = true
            Me.columnP2_N6.ReadOnly = true
            Me.columnP2_N7.ReadOnly = true
            Me.columnP2_N8.ReadOnly = true
            Me.columnP2_N9.ReadOnly = true
            Me.columnP2_N10.ReadOnly = true
            Me.columnP3_N1.ReadOnly = true
            Me.columnP3_N2.ReadOnly = true
            Me.columnP3_N3.ReadOnly = true
            Me.columnP3_N4.ReadOnly = true
            Me.columnP3_N5.ReadOnly = true
            Me.columnP3_N6.ReadOnly = true
            Me.columnP3_N7.ReadOnly = true
            Me.columnP3_N8.ReadOnly = true
            Me.columnP3_N9.ReadOnly = true
            Me.columnP3_N10.ReadOnly = true
            Me.columnP4_N1.ReadOnly = true
            Me.columnP4_N2.ReadOnly = true
            Me.columnP4_N3.ReadOnly = true
            Me.columnP4_N4.ReadOnly = true
            Me.columnP4_N5.ReadOnly = true
            Me.columnP4_N6.ReadOnly = true
            Me.columnP4_N7.ReadOnly = true
            Me.columnP4_N8.ReadOnly = true
            Me.columnP4_N9.ReadOnly = true
            Me.columnP4_N10.ReadOnly = true
            Me.columnNombre_Alumno.ReadOnly = true
            Me.columnNombre_Alumno.MaxLength = 151
            Me.columngrupo_id.AllowDBNull = false
            Me.columnseccion.MaxLength = 1
            Me.columngrupo_dsc.AllowDBNull = false
            Me.columngrupo_dsc.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVw_Consulta_Alumnos_Tareas_EntregadasRow() As Vw_Consulta_Alumnos_Tareas_EntregadasRow
            Return CType(Me.NewRow,Vw_Consulta_Alumnos_Tareas_EntregadasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Vw_Consulta_Alumnos_Tareas_EntregadasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Vw_Consulta_Alumnos_Tareas_EntregadasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Vw_Consulta_Alumnos_Tareas_EntregadasRowChanged(Me, New Vw_Consulta_Alumnos_Tareas_EntregadasRowChangeEvent(CType(e.Row,Vw_Consulta_Alumnos_Tareas_EntregadasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Vw_Consulta_Alumnos_Tareas_EntregadasRowChanging(Me, New Vw_Consulta_Alumnos_Tareas_EntregadasRowChangeEvent(CType(e.Row,Vw_Consulta_Alumnos_Tareas_EntregadasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Vw_Consulta_Alumnos_Tareas_EntregadasRowDeleted(Me, New Vw_Consulta_Alumnos_Tareas_EntregadasRowChangeEvent(CType(e.Row,Vw_Consulta_Alumnos_Tareas_EntregadasRow), e.Action))
        End Sub
        
    End Class
    
End Class
