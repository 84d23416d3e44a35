Option Strict Off
Option Explicit On

Partial Public Class controlAlumnosDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FamiliasRow
        Inherits Global.System.Data.DataRow
        
        Private tableFamilias As FamiliasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property padre_empresa_telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.padre_empresa_telefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'padre_empresa_telefono' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.padre_empresa_telefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property padre_direccion_casa() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.padre_direccion_casaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'padre_direccion_casa' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.padre_direccion_casaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property padre_email() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.padre_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'padre_email' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.padre_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property madre_nombres() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.madre_nombresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'madre_nombres' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.madre_nombresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property madre_celular() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.madre_celularColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'madre_celular' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.madre_celularColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property madre_profesion_id() As Short
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.madre_profesion_idColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'madre_profesion_id' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.madre_profesion_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property madre_estado_civil() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.madre_estado_civilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'madre_estado_civil' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.madre_estado_civilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property madre_empresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.madre_empresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'madre_empresa' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.madre_empresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property madre_empresa_telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.madre_empresa_telefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'madre_empresa_telefono' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.madre_empresa_telefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property madre_direccion_casa() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.madre_direccion_casaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'madre_direccion_casa' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.madre_direccion_casaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property madre_email() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.madre_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'madre_email' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.madre_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property encargado_nombres() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.encargado_nombresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'encargado_nombres' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.encargado_nombresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property encargado_celular() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.encargado_celularColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'encargado_celular' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.encargado_celularColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property encargado_profesion_id() As Short
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.encargado_profesion_idColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'encargado_profesion_id' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.encargado_profesion_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property encargado_estado_civil() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.encargado_estado_civilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'encargado_estado_civil' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.encargado_estado_civilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property encargado_empresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.encargado_empresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'encargado_empresa' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.encargado_empresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property encargado_empresa_telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.encargado_empresa_telefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'encargado_empresa_telefono' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.encargado_empresa_telefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property encargado_direccion_casa() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.encargado_direccion_casaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'encargado_direccion_casa' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.encargado_direccion_casaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property encargado_email() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.encargado_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'encargado_email' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.encargado_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property responsable_cuenta() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.responsable_cuentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'responsable_cuenta' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.responsable_cuentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property factura_nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.factura_nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'factura_nombre' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.factura_nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property factura_nit() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.factura_nitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'factura_nit' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.factura_nitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property factura_direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.factura_direccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'factura_direccion' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.factura_direccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property padre_casa_telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.padre_casa_telefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'padre_casa_telefono' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.padre_casa_telefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property padre_empresa_direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.padre_empresa_direccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'padre_empresa_direccion' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.padre_empresa_direccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property padre_dpi() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.padre_dpiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'padre_dpi' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.padre_dpiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property madre_casa_telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.madre_casa_telefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'madre_casa_telefono' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.madre_casa_telefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property madre_empresa_direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.madre_empresa_direccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'madre_empresa_direccion' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.madre_empresa_direccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property madre_dpi() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.madre_dpiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'madre_dpi' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.madre_dpiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property encargado_casa_telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.encargado_casa_telefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'encargado_casa_telefono' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.encargado_casa_telefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property encargado_empresa_direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.encargado_empresa_direccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'encargado_empresa_direccion' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.encargado_empresa_direccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property encargado_dpi() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.encargado_dpiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'encargado_dpi' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.encargado_dpiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property no_mostrar_notas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFamilias.no_mostrar_notasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'no_mostrar_notas' in table 'Familias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilias.no_mostrar_notasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscodigo_alternoNull() As Boolean
            Return Me.IsNull(Me.tableFamilias.codigo_alternoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcodigo_alternoNull()
            Me(Me.tableFamilias.codigo_alternoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispadre_nombresNull() As Boolean
            Return Me.IsNull(Me.tableFamilias.padre_nombresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpadre_nombresNull()
            Me(Me.tableFamilias.padre_nombresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispadre_celularNull() As Boolean
            Return Me.IsNull(Me.tableFamilias.padre_celularColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpadre_celularNull()
            Me(Me.tableFamilias.padre_celularColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispadre_profesion_idNull() As Boolean
            Return Me.IsNull(Me.tableFamilias.padre_profesion_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpadre_profesion_idNull()
            Me(Me.tableFamilias.padre_profesion_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispadre_estado_civilNull() As Boolean
            Return Me.IsNull(Me.tableFamilias.padre_estado_civilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpadre_estado_civilNull()
            Me(Me.tableFamilias.padre_estado_civilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispadre_empresaNull() As Boolean
            Return Me.IsNull(Me.tableFamilias.padre_empresaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpadre_empresaNull()
            Me(Me.tableFamilias.padre_empresaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispadre_empresa_telefonoNull() As Boolean
            Return Me.IsNull(Me.tableFamilias.padre_empresa_telefonoColumn)
        End Function
        
    End Class
    
End Class
