Option Strict Off
Option Explicit On

Partial Public Class DsPrint
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtYPKCRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set规格Null()
            Me(Me.tabledtYPKC.规格Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is产地Null() As Boolean
            Return Me.IsNull(Me.tabledtYPKC.产地Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set产地Null()
            Me(Me.tabledtYPKC.产地Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is单位Null() As Boolean
            Return Me.IsNull(Me.tabledtYPKC.单位Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set单位Null()
            Me(Me.tabledtYPKC.单位Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is批号Null() As Boolean
            Return Me.IsNull(Me.tabledtYPKC.批号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set批号Null()
            Me(Me.tabledtYPKC.批号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is进价Null() As Boolean
            Return Me.IsNull(Me.tabledtYPKC.进价Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set进价Null()
            Me(Me.tabledtYPKC.进价Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is售价Null() As Boolean
            Return Me.IsNull(Me.tabledtYPKC.售价Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set售价Null()
            Me(Me.tabledtYPKC.售价Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is库存数量Null() As Boolean
            Return Me.IsNull(Me.tabledtYPKC.库存数量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set库存数量Null()
            Me(Me.tabledtYPKC.库存数量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is进价金额Null() As Boolean
            Return Me.IsNull(Me.tabledtYPKC.进价金额Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set进价金额Null()
            Me(Me.tabledtYPKC.进价金额Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is售价金额Null() As Boolean
            Return Me.IsNull(Me.tabledtYPKC.售价金额Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set售价金额Null()
            Me(Me.tabledtYPKC.售价金额Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is有效期Null() As Boolean
            Return Me.IsNull(Me.tabledtYPKC.有效期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set有效期Null()
            Me(Me.tabledtYPKC.有效期Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtYXQRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtYXQ As dtYXQDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtYXQ = CType(Me.Table,dtYXQDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 药品编码() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtYXQ.药品编码Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtYXQ""中列""药品编码""的值为 DBNull。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtYXQ.药品编码Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 药品名称() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtYXQ.药品名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtYXQ""中列""药品名称""的值为 DBNull。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtYXQ.药品名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 规格() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtYXQ.规格Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtYXQ""中列""规格""的值为 DBNull。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtYXQ.规格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 产地() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtYXQ.产地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtYXQ""中列""产地""的值为 DBNull。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtYXQ.产地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 单位() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtYXQ.单位Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtYXQ""中列""单位""的值为 DBNull。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtYXQ.单位Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 批号() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtYXQ.批号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtYXQ""中列""批号""的值为 DBNull。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtYXQ.批号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 售价() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtYXQ.售价Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtYXQ""中列""售价""的值为 DBNull。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtYXQ.售价Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 库存数量() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtYXQ.库存数量Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtYXQ""中列""库存数量""的值为 DBNull。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtYXQ.库存数量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 金额() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtYXQ.金额Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtYXQ""中列""金额""的值为 DBNull。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtYXQ.金额Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 有效期() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtYXQ.有效期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtYXQ""中列""有效期""的值为 DBNull。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtYXQ.有效期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is药品编码Null() As Boolean
            Return Me.IsNull(Me.tabledtYXQ.药品编码Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set药品编码Null()
            Me(Me.tabledtYXQ.药品编码Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is药品名称Null() As Boolean
            Return Me.IsNull(Me.tabledtYXQ.药品名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set药品名称Null()
            Me(Me.tabledtYXQ.药品名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is规格Null() As Boolean
            Return Me.IsNull(Me.tabledtYXQ.规格Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set规格Null()
            Me(Me.tabledtYXQ.规格Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is产地Null() As Boolean
            Return Me.IsNull(Me.tabledtYXQ.产地Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set产地Null()
            Me(Me.tabledtYXQ.产地Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is单位Null() As Boolean
            Return Me.IsNull(Me.tabledtYXQ.单位Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set单位Null()
            Me(Me.tabledtYXQ.单位Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is批号Null() As Boolean
            Return Me.IsNull(Me.tabledtYXQ.批号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set批号Null()
            Me(Me.tabledtYXQ.批号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is售价Null() As Boolean
            Return Me.IsNull(Me.tabledtYXQ.售价Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set售价Null()
            Me(Me.tabledtYXQ.售价Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is库存数量Null() As Boolean
            Return Me.IsNull(Me.tabledtYXQ.库存数量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set库存数量Null()
            Me(Me.tabledtYXQ.库存数量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is金额Null() As Boolean
            Return Me.IsNull(Me.tabledtYXQ.金额Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set金额Null()
            Me(Me.tabledtYXQ.金额Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is有效期Null() As Boolean
            Return Me.IsNull(Me.tabledtYXQ.有效期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set有效期Null()
            Me(Me.tabledtYXQ.有效期Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtDGYPRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtDGYP As dtDGYPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtDGYP = CType(Me.Table,dtDGYPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 药品编码() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtDGYP.药品编码Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtDGYP""中列""药品编码""的值为 DBNull。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtDGYP.药品编码Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 药品名称() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtDGYP.药品名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtDGYP""中列""药品名称""的值为 DBNull。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtDGYP.药品名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 规格() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtDGYP.规格Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtDGYP""中列""规格""的值为 DBNull。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtDGYP.规格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 单位() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtDGYP.单位Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtDGYP""中列""单位""的值为 DBNull。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtDGYP.单位Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 批号() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtDGYP.批号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtDGYP""中列""批号""的值为 DBNull。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtDGYP.批号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 产地() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtDGYP.产地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtDGYP""中列""产地""的值为 DBNull。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtDGYP.产地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 当前库存() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtDGYP.当前库存Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtDGYP""中列""当前库存""的值为 DBNull。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtDGYP.当前库存Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 库存下限() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtDGYP.库存下限Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtDGYP""中列""库存下限""的值为 DBNull。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtDGYP.库存下限Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is药品编码Null() As Boolean
            Return Me.IsNull(Me.tabledtDGYP.药品编码Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set药品编码Null()
            Me(Me.tabledtDGYP.药品编码Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is药品名称Null() As Boolean
            Return Me.IsNull(Me.tabledtDGYP.药品名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set药品名称Null()
            Me(Me.tabledtDGYP.药品名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is规格Null() As Boolean
            Return Me.IsNull(Me.tabledtDGYP.规格Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set规格Null()
            Me(Me.tabledtDGYP.规格Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is单位Null() As Boolean
            Return Me.IsNull(Me.tabledtDGYP.单位Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set单位Null()
            Me(Me.tabledtDGYP.单位Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is批号Null() As Boolean
            Return Me.IsNull(Me.tabledtDGYP.批号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set批号Null()
            Me(Me.tabledtDGYP.批号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is产地Null() As Boolean
            Return Me.IsNull(Me.tabledtDGYP.产地Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set产地Null()
            Me(Me.tabledtDGYP.产地Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is当前库存Null() As Boolean
            Return Me.IsNull(Me.tabledtDGYP.当前库存Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set当前库存Null()
            Me(Me.tabledtDGYP.当前库存Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is库存下限Null() As Boolean
            Return Me.IsNull(Me.tabledtDGYP.库存下限Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set库存下限Null()
            Me(Me.tabledtDGYP.库存下限Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtRKTJRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRKTJ As dtRKTJDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRKTJ = CType(Me.Table,dtRKTJDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 药品编码() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRKTJ.药品编码Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtRKTJ""中列""药品编码""的值为 DBNull。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtRKTJ.药品编码Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 药品名称() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRKTJ.药品名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtRKTJ""中列""药品名称""的值为 DBNull。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtRKTJ.药品名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 规格() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRKTJ.规格Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtRKTJ""中列""规格""的值为 DBNull。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtRKTJ.规格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 单位() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRKTJ.单位Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtRKTJ""中列""单位""的值为 DBNull。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtRKTJ.单位Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 批号() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRKTJ.批号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtRKTJ""中列""批号""的值为 DBNull。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtRKTJ.批号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 进价() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRKTJ.进价Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtRKTJ""中列""进价""的值为 DBNull。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtRKTJ.进价Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 入库数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRKTJ.入库数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtRKTJ""中列""入库数量""的值为 DBNull。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtRKTJ.入库数量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 金额() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRKTJ.金额Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtRKTJ""中列""金额""的值为 DBNull。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtRKTJ.金额Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 有效期() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRKTJ.有效期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtRKTJ""中列""有效期""的值为 DBNull。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtRKTJ.有效期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 入库日期() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRKTJ.入库日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtRKTJ""中列""入库日期""的值为 DBNull。",e)
                End Try
            End Get
            Set
                Me(Me.tabledtRKTJ.入库日期Column) = value
            End Set
        End Property
        
    End Class
    
End Class
