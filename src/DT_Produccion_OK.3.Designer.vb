Option Strict Off
Option Explicit On

Partial Public Class DT_Produccion_OK
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TB_ORDEN_DESARROLLO_1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUSUARIO_CREACIONNull() As Boolean
            Return Me.IsNull(Me.tableTB_ORDEN_DESARROLLO_1.USUARIO_CREACIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUSUARIO_CREACIONNull()
            Me(Me.tableTB_ORDEN_DESARROLLO_1.USUARIO_CREACIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFECHA_INICIONull() As Boolean
            Return Me.IsNull(Me.tableTB_ORDEN_DESARROLLO_1.FECHA_INICIOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFECHA_INICIONull()
            Me(Me.tableTB_ORDEN_DESARROLLO_1.FECHA_INICIOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFECHA_CREACIONNull() As Boolean
            Return Me.IsNull(Me.tableTB_ORDEN_DESARROLLO_1.FECHA_CREACIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFECHA_CREACIONNull()
            Me(Me.tableTB_ORDEN_DESARROLLO_1.FECHA_CREACIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCODIGO_TELANull() As Boolean
            Return Me.IsNull(Me.tableTB_ORDEN_DESARROLLO_1.CODIGO_TELAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCODIGO_TELANull()
            Me(Me.tableTB_ORDEN_DESARROLLO_1.CODIGO_TELAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsANCHO_TELANull() As Boolean
            Return Me.IsNull(Me.tableTB_ORDEN_DESARROLLO_1.ANCHO_TELAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetANCHO_TELANull()
            Me(Me.tableTB_ORDEN_DESARROLLO_1.ANCHO_TELAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPROVEEDORNull() As Boolean
            Return Me.IsNull(Me.tableTB_ORDEN_DESARROLLO_1.PROVEEDORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPROVEEDORNull()
            Me(Me.tableTB_ORDEN_DESARROLLO_1.PROVEEDORColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TB_ORDEN_DESARROLLO_COLECCIONRow
        Inherits Global.System.Data.DataRow
        
        Private tableTB_ORDEN_DESARROLLO_COLECCION As TB_ORDEN_DESARROLLO_COLECCIONDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTB_ORDEN_DESARROLLO_COLECCION = CType(Me.Table,TB_ORDEN_DESARROLLO_COLECCIONDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CODIGO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.CODIGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODIGO' in table 'TB_ORDEN_DESARROLLO_COLECCION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.CODIGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESCRIPCION' in table 'TB_ORDEN_DESARROLLO_COLECCION' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CANTIDAD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.CANTIDADColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CANTIDAD' in table 'TB_ORDEN_DESARROLLO_COLECCION' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.CANTIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COMPOSICION() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.COMPOSICIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPOSICION' in table 'TB_ORDEN_DESARROLLO_COLECCION' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.COMPOSICIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TALLER() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.TALLERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALLER' in table 'TB_ORDEN_DESARROLLO_COLECCION' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.TALLERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROCESO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.PROCESOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROCESO' in table 'TB_ORDEN_DESARROLLO_COLECCION' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.PROCESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMPAQUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.EMPAQUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMPAQUE' in table 'TB_ORDEN_DESARROLLO_COLECCION' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.EMPAQUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CURVA() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.CURVAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CURVA' in table 'TB_ORDEN_DESARROLLO_COLECCION' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.CURVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TALLA() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.TALLAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALLA' in table 'TB_ORDEN_DESARROLLO_COLECCION' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.TALLAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COLORES() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.COLORESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLORES' in table 'TB_ORDEN_DESARROLLO_COLECCION' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.COLORESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.OPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OP' in table 'TB_ORDEN_DESARROLLO_COLECCION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.OPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MARCA() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.MARCAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MARCA' in table 'TB_ORDEN_DESARROLLO_COLECCION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.MARCAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PATRONISTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.PATRONISTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PATRONISTA' in table 'TB_ORDEN_DESARROLLO_COLECCION' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.PATRONISTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ENTREGA() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.ENTREGAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ENTREGA' in table 'TB_ORDEN_DESARROLLO_COLECCION' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.ENTREGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FOTO() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.FOTOColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOTO' in table 'TB_ORDEN_DESARROLLO_COLECCION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.FOTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDOD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.IDODColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDOD' in table 'TB_ORDEN_DESARROLLO_COLECCION' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.IDODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FASE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.FASEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FASE' in table 'TB_ORDEN_DESARROLLO_COLECCION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.FASEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIAS_FASE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.DIAS_FASEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIAS_FASE' in table 'TB_ORDEN_DESARROLLO_COLECCION' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.DIAS_FASEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RESPONSABLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.RESPONSABLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RESPONSABLE' in table 'TB_ORDEN_DESARROLLO_COLECCION' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.RESPONSABLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AUDITOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.AUDITORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AUDITOR' in table 'TB_ORDEN_DESARROLLO_COLECCION' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.AUDITORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COLECCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.COLECCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLECCION' in table 'TB_ORDEN_DESARROLLO_COLECCION' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.COLECCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCODIGONull() As Boolean
            Return Me.IsNull(Me.tableTB_ORDEN_DESARROLLO_COLECCION.CODIGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCODIGONull()
            Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.CODIGOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDESCRIPCIONNull() As Boolean
            Return Me.IsNull(Me.tableTB_ORDEN_DESARROLLO_COLECCION.DESCRIPCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDESCRIPCIONNull()
            Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.DESCRIPCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCANTIDADNull() As Boolean
            Return Me.IsNull(Me.tableTB_ORDEN_DESARROLLO_COLECCION.CANTIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCANTIDADNull()
            Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.CANTIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCOMPOSICIONNull() As Boolean
            Return Me.IsNull(Me.tableTB_ORDEN_DESARROLLO_COLECCION.COMPOSICIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCOMPOSICIONNull()
            Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.COMPOSICIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTALLERNull() As Boolean
            Return Me.IsNull(Me.tableTB_ORDEN_DESARROLLO_COLECCION.TALLERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTALLERNull()
            Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.TALLERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPROCESONull() As Boolean
            Return Me.IsNull(Me.tableTB_ORDEN_DESARROLLO_COLECCION.PROCESOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPROCESONull()
            Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.PROCESOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEMPAQUENull() As Boolean
            Return Me.IsNull(Me.tableTB_ORDEN_DESARROLLO_COLECCION.EMPAQUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEMPAQUENull()
            Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.EMPAQUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCURVANull() As Boolean
            Return Me.IsNull(Me.tableTB_ORDEN_DESARROLLO_COLECCION.CURVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCURVANull()
            Me(Me.tableTB_ORDEN_DESARROLLO_COLECCION.CURVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTALLANull() As Boolean
            Return Me.IsNull(Me.tableTB_ORDEN_DESARROLLO_COLECCION.TALLAColumn)
        End Function
        
    End Class
    
End Class
