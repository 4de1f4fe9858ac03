Option Strict Off
Option Explicit On

Partial Public Class DS_Auxiliar
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ARCHIVOSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LONGITUD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVOS.LONGITUDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LONGITUD' de la tabla 'ARCHIVOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVOS.LONGITUDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONSTANCIAEXPEDIENTE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVOS.CONSTANCIAEXPEDIENTEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CONSTANCIAEXPEDIENTE' de la tabla 'ARCHIVOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVOS.CONSTANCIAEXPEDIENTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRANSPORTE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVOS.TRANSPORTEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TRANSPORTE' de la tabla 'ARCHIVOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVOS.TRANSPORTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PREALTA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVOS.PREALTAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PREALTA' de la tabla 'ARCHIVOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVOS.PREALTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOCAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableARCHIVOS.LOCALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LOCAL' de la tabla 'ARCHIVOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARCHIVOS.LOCALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODIGONull() As Boolean
            Return Me.IsNull(Me.tableARCHIVOS.CODIGOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODIGONull()
            Me(Me.tableARCHIVOS.CODIGOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARCHIVONull() As Boolean
            Return Me.IsNull(Me.tableARCHIVOS.ARCHIVOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARCHIVONull()
            Me(Me.tableARCHIVOS.ARCHIVOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMBRENull() As Boolean
            Return Me.IsNull(Me.tableARCHIVOS.NOMBREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMBRENull()
            Me(Me.tableARCHIVOS.NOMBREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCIONNull() As Boolean
            Return Me.IsNull(Me.tableARCHIVOS.DESCRIPCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCIONNull()
            Me(Me.tableARCHIVOS.DESCRIPCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLONGITUDNull() As Boolean
            Return Me.IsNull(Me.tableARCHIVOS.LONGITUDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLONGITUDNull()
            Me(Me.tableARCHIVOS.LONGITUDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCONSTANCIAEXPEDIENTENull() As Boolean
            Return Me.IsNull(Me.tableARCHIVOS.CONSTANCIAEXPEDIENTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCONSTANCIAEXPEDIENTENull()
            Me(Me.tableARCHIVOS.CONSTANCIAEXPEDIENTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRANSPORTENull() As Boolean
            Return Me.IsNull(Me.tableARCHIVOS.TRANSPORTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRANSPORTENull()
            Me(Me.tableARCHIVOS.TRANSPORTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPREALTANull() As Boolean
            Return Me.IsNull(Me.tableARCHIVOS.PREALTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPREALTANull()
            Me(Me.tableARCHIVOS.PREALTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOCALNull() As Boolean
            Return Me.IsNull(Me.tableARCHIVOS.LOCALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOCALNull()
            Me(Me.tableARCHIVOS.LOCALColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RelacionDespachoRow
        Inherits Global.System.Data.DataRow
        
        Private tableRelacionDespacho As RelacionDespachoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRelacionDespacho = CType(Me.Table,RelacionDespachoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mercancia() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelacionDespacho.MercanciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Mercancia' de la tabla 'RelacionDespacho' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelacionDespacho.MercanciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cantidad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRelacionDespacho.CantidadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cantidad' de la tabla 'RelacionDespacho' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelacionDespacho.CantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnidadMedida() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRelacionDespacho.UnidadMedidaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UnidadMedida' de la tabla 'RelacionDespacho' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelacionDespacho.UnidadMedidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Caracteristicas() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelacionDespacho.CaracteristicasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Caracteristicas' de la tabla 'RelacionDespacho' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelacionDespacho.CaracteristicasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Viaje() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRelacionDespacho.ViajeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Viaje' de la tabla 'RelacionDespacho' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelacionDespacho.ViajeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NombreBuque() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelacionDespacho.NombreBuqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NombreBuque' de la tabla 'RelacionDespacho' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRelacionDespacho.NombreBuqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegistroBuque() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelacionDespacho.RegistroBuqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RegistroBuque' de la tabla 'RelacionDespacho' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelacionDespacho.RegistroBuqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaArribo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRelacionDespacho.FechaArriboColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaArribo' de la tabla 'RelacionDespacho' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelacionDespacho.FechaArriboColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Justificacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelacionDespacho.JustificacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Justificacion' de la tabla 'RelacionDespacho' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelacionDespacho.JustificacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pedimento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRelacionDespacho.PedimentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Pedimento' de la tabla 'RelacionDespacho' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelacionDespacho.PedimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConocimientoMaritimo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelacionDespacho.ConocimientoMaritimoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ConocimientoMaritimo' de la tabla 'RelacionDespacho' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelacionDespacho.ConocimientoMaritimoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoSerie() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelacionDespacho.NoSerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NoSerie' de la tabla 'RelacionDespacho' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelacionDespacho.NoSerieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LugarDespacho() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelacionDespacho.LugarDespachoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'LugarDespacho' de la tabla 'RelacionDespacho' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelacionDespacho.LugarDespachoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nombreUM() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelacionDespacho.nombreUMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nombreUM' de la tabla 'RelacionDespacho' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelacionDespacho.nombreUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMercanciaNull() As Boolean
            Return Me.IsNull(Me.tableRelacionDespacho.MercanciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMercanciaNull()
            Me(Me.tableRelacionDespacho.MercanciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCantidadNull() As Boolean
            Return Me.IsNull(Me.tableRelacionDespacho.CantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCantidadNull()
            Me(Me.tableRelacionDespacho.CantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnidadMedidaNull() As Boolean
            Return Me.IsNull(Me.tableRelacionDespacho.UnidadMedidaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnidadMedidaNull()
            Me(Me.tableRelacionDespacho.UnidadMedidaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCaracteristicasNull() As Boolean
            Return Me.IsNull(Me.tableRelacionDespacho.CaracteristicasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCaracteristicasNull()
            Me(Me.tableRelacionDespacho.CaracteristicasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsViajeNull() As Boolean
            Return Me.IsNull(Me.tableRelacionDespacho.ViajeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetViajeNull()
            Me(Me.tableRelacionDespacho.ViajeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreBuqueNull() As Boolean
            Return Me.IsNull(Me.tableRelacionDespacho.NombreBuqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreBuqueNull()
            Me(Me.tableRelacionDespacho.NombreBuqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegistroBuqueNull() As Boolean
            Return Me.IsNull(Me.tableRelacionDespacho.RegistroBuqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegistroBuqueNull()
            Me(Me.tableRelacionDespacho.RegistroBuqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaArriboNull() As Boolean
            Return Me.IsNull(Me.tableRelacionDespacho.FechaArriboColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaArriboNull()
            Me(Me.tableRelacionDespacho.FechaArriboColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJustificacionNull() As Boolean
            Return Me.IsNull(Me.tableRelacionDespacho.JustificacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJustificacionNull()
            Me(Me.tableRelacionDespacho.JustificacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPedimentoNull() As Boolean
            Return Me.IsNull(Me.tableRelacionDespacho.PedimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPedimentoNull()
            Me(Me.tableRelacionDespacho.PedimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConocimientoMaritimoNull() As Boolean
            Return Me.IsNull(Me.tableRelacionDespacho.ConocimientoMaritimoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConocimientoMaritimoNull()
            Me(Me.tableRelacionDespacho.ConocimientoMaritimoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoSerieNull() As Boolean
            Return Me.IsNull(Me.tableRelacionDespacho.NoSerieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoSerieNull()
            Me(Me.tableRelacionDespacho.NoSerieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLugarDespachoNull() As Boolean
            Return Me.IsNull(Me.tableRelacionDespacho.LugarDespachoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLugarDespachoNull()
            Me(Me.tableRelacionDespacho.LugarDespachoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnombreUMNull() As Boolean
            Return Me.IsNull(Me.tableRelacionDespacho.nombreUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnombreUMNull()
            Me(Me.tableRelacionDespacho.nombreUMColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class RelacionEquipoRow
        Inherits Global.System.Data.DataRow
        
        Private tableRelacionEquipo As RelacionEquipoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRelacionEquipo = CType(Me.Table,RelacionEquipoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelacionEquipo.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descripcion' de la tabla 'RelacionEquipo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelacionEquipo.DescripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Marca() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelacionEquipo.MarcaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Marca' de la tabla 'RelacionEquipo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelacionEquipo.MarcaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Modelo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelacionEquipo.ModeloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Modelo' de la tabla 'RelacionEquipo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelacionEquipo.ModeloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelacionEquipo.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Serie' de la tabla 'RelacionEquipo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelacionEquipo.SerieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Destino() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelacionEquipo.DestinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Destino' de la tabla 'RelacionEquipo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelacionEquipo.DestinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Uso() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelacionEquipo.UsoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Uso' de la tabla 'RelacionEquipo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelacionEquipo.UsoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Responsable() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelacionEquipo.ResponsableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Responsable' de la tabla 'RelacionEquipo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelacionEquipo.ResponsableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Factura() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelacionEquipo.FacturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Factura' de la tabla 'RelacionEquipo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelacionEquipo.FacturaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
