Option Strict Off
Option Explicit On

Partial Public Class controlAlumnosDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FamiliasDataTable
        Inherits Global.System.Data.TypedTableBase(Of FamiliasRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property madre_empresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmadre_empresa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property madre_empresa_telefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmadre_empresa_telefono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property madre_direccion_casaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmadre_direccion_casa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property madre_emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmadre_email
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property encargado_nombresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnencargado_nombres
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property encargado_celularColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnencargado_celular
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property encargado_profesion_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnencargado_profesion_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property encargado_estado_civilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnencargado_estado_civil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property encargado_empresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnencargado_empresa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property encargado_empresa_telefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnencargado_empresa_telefono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property encargado_direccion_casaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnencargado_direccion_casa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property encargado_emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnencargado_email
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property responsable_cuentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresponsable_cuenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property factura_nombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfactura_nombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property factura_nitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfactura_nit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property factura_direccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfactura_direccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property padre_casa_telefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpadre_casa_telefono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property padre_empresa_direccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpadre_empresa_direccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property padre_dpiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpadre_dpi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property madre_casa_telefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmadre_casa_telefono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property madre_empresa_direccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmadre_empresa_direccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property madre_dpiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmadre_dpi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property encargado_casa_telefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnencargado_casa_telefono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property encargado_empresa_direccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnencargado_empresa_direccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property encargado_dpiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnencargado_dpi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property no_mostrar_notasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnno_mostrar_notas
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As FamiliasRow
            Get
                Return CType(Me.Rows(index),FamiliasRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FamiliasRowChanging As FamiliasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FamiliasRowChanged As FamiliasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FamiliasRowDeleting As FamiliasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FamiliasRowDeleted As FamiliasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddFamiliasRow(ByVal row As FamiliasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddFamiliasRow( _
                    ByVal codigo_alterno As String,  _
                    ByVal padre_nombres As String,  _
                    ByVal padre_celular As String,  _
                    ByVal padre_profesion_id As Short,  _
                    ByVal padre_estado_civil As String,  _
                    ByVal padre_empresa As String,  _
                    ByVal padre_empresa_telefono As String,  _
                    ByVal padre_direccion_casa As String,  _
                    ByVal padre_email As String,  _
                    ByVal madre_nombres As String,  _
                    ByVal madre_celular As String,  _
                    ByVal madre_profesion_id As Short,  _
                    ByVal madre_estado_civil As String,  _
                    ByVal madre_empresa As String,  _
                    ByVal madre_empresa_telefono As String,  _
                    ByVal madre_direccion_casa As String,  _
                    ByVal madre_email As String,  _
                    ByVal encargado_nombres As String,  _
                    ByVal encargado_celular As String,  _
                    ByVal encargado_profesion_id As Short,  _
                    ByVal encargado_estado_civil As String,  _
                    ByVal encargado_empresa As String,  _
                    ByVal encargado_empresa_telefono As String,  _
                    ByVal encargado_direccion_casa As String,  _
                    ByVal encargado_email As String,  _
                    ByVal responsable_cuenta As String,  _
                    ByVal factura_nombre As String,  _
                    ByVal factura_nit As String,  _
                    ByVal factura_direccion As String,  _
                    ByVal padre_casa_telefono As String,  _
                    ByVal padre_empresa_direccion As String,  _
                    ByVal padre_dpi As String,  _
                    ByVal madre_casa_telefono As String,  _
                    ByVal madre_empresa_direccion As String,  _
                    ByVal madre_dpi As String,  _
                    ByVal encargado_casa_telefono As String,  _
                    ByVal encargado_empresa_direccion As String,  _
                    ByVal encargado_dpi As String,  _
                    ByVal no_mostrar_notas As Boolean) As FamiliasRow
            Dim rowFamiliasRow As FamiliasRow = CType(Me.NewRow,FamiliasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, codigo_alterno, padre_nombres, padre_celular, padre_profesion_id, padre_estado_civil, padre_empresa, padre_empresa_telefono, padre_direccion_casa, padre_email, madre_nombres, madre_celular, madre_profesion_id, madre_estado_civil, madre_empresa, madre_empresa_telefono, madre_direccion_casa, madre_email, encargado_nombres, encargado_celular, encargado_profesion_id, encargado_estado_civil, encargado_empresa, encargado_empresa_telefono, encargado_direccion_casa, encargado_email, responsable_cuenta, factura_nombre, factura_nit, factura_direccion, padre_casa_telefono, padre_empresa_direccion, padre_dpi, madre_casa_telefono, madre_empresa_direccion, madre_dpi, encargado_casa_telefono, encargado_empresa_direccion, encargado_dpi, no_mostrar_notas}
            rowFamiliasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFamiliasRow)
            Return rowFamiliasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByfamilia_id(ByVal familia_id As Integer) As FamiliasRow
            Return CType(Me.Rows.Find(New Object() {familia_id}),FamiliasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FamiliasDataTable = CType(MyBase.Clone,FamiliasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FamiliasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnfamilia_id = MyBase.Columns("familia_id")
            Me.columncodigo_alterno = MyBase.Columns("codigo_alterno")
            Me.columnpadre_nombres = MyBase.Columns("padre_nombres")
            Me.columnpadre_celular = MyBase.Columns("padre_celular")
            Me.columnpadre_profesion_id = MyBase.Columns("padre_profesion_id")
            Me.columnpadre_estado_civil = MyBase.Columns("padre_estado_civil")
            Me.columnpadre_empresa = MyBase.Columns("padre_empresa")
            Me.columnpadre_empresa_telefono = MyBase.Columns("padre_empresa_telefono")
            Me.columnpadre_direccion_casa = MyBase.Columns("padre_direccion_casa")
            Me.columnpadre_email = MyBase.Columns("padre_email")
            Me.columnmadre_nombres = MyBase.Columns("madre_nombres")
            Me.columnmadre_celular = MyBase.Columns("madre_celular")
            Me.columnmadre_profesion_id = MyBase.Columns("madre_profesion_id")
            Me.columnmadre_estado_civil = MyBase.Columns("madre_estado_civil")
            Me.columnmadre_empresa = MyBase.Columns("madre_empresa")
            Me.columnmadre_empresa_telefono = MyBase.Columns("madre_empresa_telefono")
            Me.columnmadre_direccion_casa = MyBase.Columns("madre_direccion_casa")
            Me.columnmadre_email = MyBase.Columns("madre_email")
            Me.columnencargado_nombres = MyBase.Columns("encargado_nombres")
            Me.columnencargado_celular = MyBase.Columns("encargado_celular")
            Me.columnencargado_profesion_id = MyBase.Columns("encargado_profesion_id")
            Me.columnencargado_estado_civil = MyBase.Columns("encargado_estado_civil")
            Me.columnencargado_empresa = MyBase.Columns("encargado_empresa")
            Me.columnencargado_empresa_telefono = MyBase.Columns("encargado_empresa_telefono")
            Me.columnencargado_direccion_casa = MyBase.Columns("encargado_direccion_casa")
            Me.columnencargado_email = MyBase.Columns("encargado_email")
            Me.columnresponsable_cuenta = MyBase.Columns("responsable_cuenta")
            Me.columnfactura_nombre = MyBase.Columns("factura_nombre")
            Me.columnfactura_nit = MyBase.Columns("factura_nit")
            Me.columnfactura_direccion = MyBase.Columns("factura_direccion")
            Me.columnpadre_casa_telefono = MyBase.Columns("padre_casa_telefono")
            Me.columnpadre_empresa_direccion = MyBase.Columns("padre_empresa_direccion")
            Me.columnpadre_dpi = MyBase.Columns("padre_dpi")
            Me.columnmadre_casa_telefono = MyBase.Columns("madre_casa_telefono")
            Me.columnmadre_empresa_direccion = MyBase.Columns("madre_empresa_direccion")
            Me.columnmadre_dpi = MyBase.Columns("madre_dpi")
            Me.columnencargado_casa_telefono = MyBase.Columns("encargado_casa_telefono")
            Me.columnencargado_empresa_direccion = MyBase.Columns("encargado_empresa_direccion")
            Me.columnencargado_dpi = MyBase.Columns("encargado_dpi")
            Me.columnno_mostrar_notas = MyBase.Columns("no_mostrar_notas")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnfamilia_id = New Global.System.Data.DataColumn("familia_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfamilia_id)
            Me.columncodigo_alterno = New Global.System.Data.DataColumn("codigo_alterno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo_alterno)
            Me.columnpadre_nombres = New Global.System.Data.DataColumn("padre_nombres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpadre_nombres)
            Me.columnpadre_celular = New Global.System.Data.DataColumn("padre_celular", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpadre_celular)
            Me.columnpadre_profesion_id = New Global.System.Data.DataColumn("padre_profesion_id", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpadre_profesion_id)
            Me.columnpadre_estado_civil = New Global.System.Data.DataColumn("padre_estado_civil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpadre_estado_civil)
            Me.columnpadre_empresa = New Global.System.Data.DataColumn("padre_empresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpadre_empresa)
            Me.columnpadre_empresa_telefono = New Global.System.Data.DataColumn("padre_empresa_telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpadre_empresa_telefono)
            Me.columnpadre_direccion_casa = New Global.System.Data.DataColumn("padre_direccion_casa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpadre_direccion_casa)
            Me.columnpadre_email = New Global.System.Data.DataColumn("padre_email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpadre_email)
            Me.columnmadre_nombres = New Global.System.Data.DataColumn("madre_nombres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmadre_nombres)
            Me.columnmadre_celular = New Global.System.Data.DataColumn("madre_celular", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmadre_celular)
            Me.columnmadre_profesion_id = New Global.System.Data.DataColumn("madre_profesion_id", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmadre_profesion_id)
            Me.columnmadre_estado_civil = New Global.System.Data.DataColumn("madre_estado_civil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmadre_estado_civil)
            Me.columnmadre_empresa = New Global.System.Data.DataColumn("madre_empresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmadre_empresa)
            Me.columnmadre_empresa_telefono = New Global.System.Data.DataColumn("madre_empresa_telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmadre_empresa_telefono)
            Me.columnmadre_direccion_casa = New Global.System.Data.DataColumn("madre_direccion_casa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmadre_direccion_casa)
            Me.columnmadre_email = New Global.System.Data.DataColumn("madre_email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmadre_email)
            Me.columnencargado_nombres = New Global.System.Data.DataColumn("encargado_nombres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnencargado_nombres)
            Me.columnencargado_celular = New Global.System.Data.DataColumn("encargado_celular", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnencargado_celular)
            Me.columnencargado_profesion_id = New Global.System.Data.DataColumn("encargado_profesion_id", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnencargado_profesion_id)
            Me.columnencargado_estado_civil = New Global.System.Data.DataColumn("encargado_estado_civil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnencargado_estado_civil)
            Me.columnencargado_empresa = New Global.System.Data.DataColumn("encargado_empresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnencargado_empresa)
            Me.columnencargado_empresa_telefono = New Global.System.Data.DataColumn("encargado_empresa_telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnencargado_empresa_telefono)
            Me.columnencargado_direccion_casa = New Global.System.Data.DataColumn("encargado_direccion_casa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnencargado_direccion_casa)
            Me.columnencargado_email = New Global.System.Data.DataColumn("encargado_email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnencargado_email)
            Me.columnresponsable_cuenta = New Global.System.Data.DataColumn("responsable_cuenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresponsable_cuenta)
            Me.columnfactura_nombre = New Global.System.Data.DataColumn("factura_nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfactura_nombre)
            Me.columnfactura_nit = New Global.System.Data.DataColumn("factura_nit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfactura_nit)
            Me.columnfactura_direccion = New Global.System.Data.DataColumn("factura_direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfactura_direccion)
            Me.columnpadre_casa_telefono = New Global.System.Data.DataColumn("padre_casa_telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpadre_casa_telefono)
            Me.columnpadre_empresa_direccion = New Global.System.Data.DataColumn("padre_empresa_direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpadre_empresa_direccion)
            Me.columnpadre_dpi = New Global.System.Data.DataColumn("padre_dpi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpadre_dpi)
            Me.columnmadre_casa_telefono = New Global.System.Data.DataColumn("madre_casa_telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmadre_casa_telefono)
            Me.columnmadre_empresa_direccion = New Global.System.Data.DataColumn("madre_empresa_direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmadre_empresa_direccion)
            Me.columnmadre_dpi = New Global.System.Data.DataColumn("madre_dpi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmadre_dpi)
            Me.columnencargado_casa_telefono = New Global.System.Data.DataColumn("encargado_casa_telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnencargado_casa_telefono)
            Me.columnencargado_empresa_direccion = New Global.System.Data.DataColumn("encargado_empresa_direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnencargado_empresa_direccion)
            Me.columnencargado_dpi = New Global.System.Data.DataColumn("encargado_dpi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnencargado_dpi)
            Me.columnno_mostrar_notas = New Global.System.Data.DataColumn("no_mostrar_notas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnno_mostrar_notas)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnfamilia_id}, true))
            Me.columnfamilia_id.AutoIncrement = true
            Me.columnfamilia_id.AutoIncrementSeed = -1
            Me.columnfamilia_id.AutoIncrementStep = -1
            Me.columnfamilia_id.AllowDBNull = false
            Me.columnfamilia_id.ReadOnly = true
            Me.columnfamilia_id.Unique = true
            Me.columncodigo_alterno.MaxLength = 50
            Me.columnpadre_nombres.MaxLength = 75
            Me.columnpadre_celular.MaxLength = 50
            Me.columnpadre_estado_civil.MaxLength = 1
            Me.columnpadre_empresa.MaxLength = 75
            Me.columnpadre_empresa_telefono.MaxLength = 50
            Me.columnpadre_direccion_casa.MaxLength = 150
            Me.columnpadre_email.MaxLength = 50
            Me.columnmadre_nombres.MaxLength = 75
            Me.columnmadre_celular.MaxLength = 50
            Me.columnmadre_estado_civil.MaxLength = 1
            Me.columnmadre_empresa.MaxLength = 75
            Me.columnmadre_empresa_telefono.MaxLength = 50
            Me.columnmadre_direccion_casa.MaxLength = 150
            Me.columnmadre_email.MaxLength = 50
            Me.columnencargado_nombres.MaxLength = 75
            Me.columnencargado_celular.MaxLength = 50
            Me.columnencargado_estado_civil.MaxLength = 1
            Me.columnencargado_empresa.MaxLength = 75
            Me.columnencargado_empresa_telefono.MaxLength = 50
            Me.columnencargado_direccion_casa.MaxLength = 150
            Me.columnencargado_email.MaxLength = 50
            Me.columnresponsable_cuenta.MaxLength = 1
            Me.columnfactura_nombre.MaxLength = 50
            Me.columnfactura_nit.MaxLength = 50
            Me.columnfactura_direccion.MaxLength = 150
            Me.columnpadre_casa_telefono.MaxLength = 50
            Me.columnpadre_empresa_direccion.MaxLength = 150
            Me.columnpadre_dpi.MaxLength = 50
            Me.columnmadre_casa_telefono.MaxLength = 50
            Me.columnmadre_empresa_direccion.MaxLength = 150
            Me.columnmadre_dpi.MaxLength = 50
            Me.columnencargado_casa_telefono.MaxLength = 50
            Me.columnencargado_empresa_direccion.MaxLength = 150
            Me.columnencargado_dpi.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewFamiliasRow() As FamiliasRow
            Return CType(Me.NewRow,FamiliasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FamiliasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FamiliasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FamiliasRowChanged(Me, New FamiliasRowChangeEvent(CType(e.Row,FamiliasRow), e.Action))
        End Sub
        
    End Class
    
End Class
