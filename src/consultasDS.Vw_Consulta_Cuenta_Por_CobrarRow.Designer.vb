Option Strict Off
Option Explicit On

Partial Public Class consultasDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Vw_Consulta_GruposRow
        Inherits Global.System.Data.DataRow
        
        Private tableVw_Consulta_Grupos As Vw_Consulta_GruposDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ciclo_dsc() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Grupos.ciclo_dscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ciclo_dsc' in table 'Vw_Consulta_Grupos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Grupos.ciclo_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscodigo_alternoNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos.codigo_alternoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcodigo_alternoNull()
            Me(Me.tableVw_Consulta_Grupos.codigo_alternoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isciclo_dscNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Grupos.ciclo_dscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setciclo_dscNull()
            Me(Me.tableVw_Consulta_Grupos.ciclo_dscColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Vw_Consulta_Cuenta_Por_CobrarRow
        Inherits Global.System.Data.DataRow
        
        Private tableVw_Consulta_Cuenta_Por_Cobrar As Vw_Consulta_Cuenta_Por_CobrarDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVw_Consulta_Cuenta_Por_Cobrar = CType(Me.Table,Vw_Consulta_Cuenta_Por_CobrarDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cuenta_por_cobrar_id() As Decimal
            Get
                Return CType(Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.cuenta_por_cobrar_idColumn),Decimal)
            End Get
            Set
                Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.cuenta_por_cobrar_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property inscripcion_id() As Decimal
            Get
                Return CType(Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.inscripcion_idColumn),Decimal)
            End Get
            Set
                Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.inscripcion_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property alumno_id() As Integer
            Get
                Return CType(Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.alumno_idColumn),Integer)
            End Get
            Set
                Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.alumno_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cod_alumno() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.cod_alumnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cod_alumno' in table 'Vw_Consulta_Cuenta_Por_Cobrar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.cod_alumnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Alumno_Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.Alumno_NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alumno_Nombre' in table 'Vw_Consulta_Cuenta_Por_Cobrar' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.Alumno_NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grupo_id() As Integer
            Get
                Return CType(Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.grupo_idColumn),Integer)
            End Get
            Set
                Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.grupo_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grupo_dsc() As String
            Get
                Return CType(Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.grupo_dscColumn),String)
            End Get
            Set
                Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.grupo_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ciclo_dsc() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.ciclo_dscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ciclo_dsc' in table 'Vw_Consulta_Cuenta_Por_Cobrar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.ciclo_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property concepto_dsc() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.concepto_dscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'concepto_dsc' in table 'Vw_Consulta_Cuenta_Por_Cobrar' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.concepto_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property concepto_caja() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.concepto_cajaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'concepto_caja' in table 'Vw_Consulta_Cuenta_Por_Cobrar' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.concepto_cajaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property monto() As Decimal
            Get
                Return CType(Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.montoColumn),Decimal)
            End Get
            Set
                Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.montoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fecha_inicio() As Date
            Get
                Return CType(Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.fecha_inicioColumn),Date)
            End Get
            Set
                Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.fecha_inicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fecha_vencimiento() As Date
            Get
                Return CType(Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.fecha_vencimientoColumn),Date)
            End Get
            Set
                Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.fecha_vencimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property familia_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.familia_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'familia_id' in table 'Vw_Consulta_Cuenta_Por_Cobrar' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.familia_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cod_fam() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.cod_famColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cod_fam' in table 'Vw_Consulta_Cuenta_Por_Cobrar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.cod_famColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property estatus_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.estatus_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'estatus_id' in table 'Vw_Consulta_Cuenta_Por_Cobrar' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.estatus_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property estatus_dsc() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.estatus_dscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'estatus_dsc' in table 'Vw_Consulta_Cuenta_Por_Cobrar' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.estatus_dscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.observacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'observaciones' in table 'Vw_Consulta_Cuenta_Por_Cobrar' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.observacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property usuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.usuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'usuario' in table 'Vw_Consulta_Cuenta_Por_Cobrar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.usuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property concepto_id() As Integer
            Get
                Return CType(Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.concepto_idColumn),Integer)
            End Get
            Set
                Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.concepto_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ciclo_id() As Short
            Get
                Return CType(Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.ciclo_idColumn),Short)
            End Get
            Set
                Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.ciclo_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fecha_pago() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.fecha_pagoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fecha_pago' in table 'Vw_Consulta_Cuenta_Por_Cobrar' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.fecha_pagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property documento_pago() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.documento_pagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'documento_pago' in table 'Vw_Consulta_Cuenta_Por_Cobrar' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.documento_pagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numero_documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.numero_documentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numero_documento' in table 'Vw_Consulta_Cuenta_Por_Cobrar' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.numero_documentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Recibo_Factura() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.Recibo_FacturaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recibo_Factura' in table 'Vw_Consulta_Cuenta_Por_Cobrar' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.Recibo_FacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.serieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'serie' in table 'Vw_Consulta_Cuenta_Por_Cobrar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.serieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cajero() As Integer
            Get
                Return CType(Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.CajeroColumn),Integer)
            End Get
            Set
                Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.CajeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cajero1() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.Cajero1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cajero1' in table 'Vw_Consulta_Cuenta_Por_Cobrar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.Cajero1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tipo_Doc_Pago() As String
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.Tipo_Doc_PagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Doc_Pago' in table 'Vw_Consulta_Cuenta_Por_Cobrar' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.Tipo_Doc_PagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property transaccion_id() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.transaccion_idColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'transaccion_id' in table 'Vw_Consulta_Cuenta_Por_Cobrar' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.transaccion_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscod_alumnoNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Cuenta_Por_Cobrar.cod_alumnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcod_alumnoNull()
            Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.cod_alumnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAlumno_NombreNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Cuenta_Por_Cobrar.Alumno_NombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAlumno_NombreNull()
            Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.Alumno_NombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isciclo_dscNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Cuenta_Por_Cobrar.ciclo_dscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setciclo_dscNull()
            Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.ciclo_dscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isconcepto_dscNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Cuenta_Por_Cobrar.concepto_dscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setconcepto_dscNull()
            Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.concepto_dscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isconcepto_cajaNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Cuenta_Por_Cobrar.concepto_cajaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setconcepto_cajaNull()
            Me(Me.tableVw_Consulta_Cuenta_Por_Cobrar.concepto_cajaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfamilia_idNull() As Boolean
            Return Me.IsNull(Me.tableVw_Consulta_Cuenta_Por_Cobrar.familia_idColumn)
        End Function
        
    End Class
    
End Class
