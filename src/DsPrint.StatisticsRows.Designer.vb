Option Strict Off
Option Explicit On

Partial Public Class DsPrint
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRKTJRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 操作员() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRKTJ.操作员Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtRKTJ""中列""操作员""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRKTJ.操作员Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is药品编码Null() As Boolean
            Return Me.IsNull(Me.tabledtRKTJ.药品编码Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set药品编码Null()
            Me(Me.tabledtRKTJ.药品编码Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is药品名称Null() As Boolean
            Return Me.IsNull(Me.tabledtRKTJ.药品名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set药品名称Null()
            Me(Me.tabledtRKTJ.药品名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is规格Null() As Boolean
            Return Me.IsNull(Me.tabledtRKTJ.规格Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set规格Null()
            Me(Me.tabledtRKTJ.规格Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is单位Null() As Boolean
            Return Me.IsNull(Me.tabledtRKTJ.单位Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set单位Null()
            Me(Me.tabledtRKTJ.单位Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is批号Null() As Boolean
            Return Me.IsNull(Me.tabledtRKTJ.批号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set批号Null()
            Me(Me.tabledtRKTJ.批号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is进价Null() As Boolean
            Return Me.IsNull(Me.tabledtRKTJ.进价Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set进价Null()
            Me(Me.tabledtRKTJ.进价Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is入库数量Null() As Boolean
            Return Me.IsNull(Me.tabledtRKTJ.入库数量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set入库数量Null()
            Me(Me.tabledtRKTJ.入库数量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is金额Null() As Boolean
            Return Me.IsNull(Me.tabledtRKTJ.金额Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set金额Null()
            Me(Me.tabledtRKTJ.金额Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is有效期Null() As Boolean
            Return Me.IsNull(Me.tabledtRKTJ.有效期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set有效期Null()
            Me(Me.tabledtRKTJ.有效期Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is入库日期Null() As Boolean
            Return Me.IsNull(Me.tabledtRKTJ.入库日期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set入库日期Null()
            Me(Me.tabledtRKTJ.入库日期Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is操作员Null() As Boolean
            Return Me.IsNull(Me.tabledtRKTJ.操作员Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set操作员Null()
            Me(Me.tabledtRKTJ.操作员Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtMLTJRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtMLTJ As dtMLTJDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtMLTJ = CType(Me.Table,dtMLTJDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 票据号() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtMLTJ.票据号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtMLTJ""中列""票据号""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtMLTJ.票据号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 项目名称() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtMLTJ.项目名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtMLTJ""中列""项目名称""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtMLTJ.项目名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 项目规格() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtMLTJ.项目规格Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtMLTJ""中列""项目规格""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtMLTJ.项目规格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 单位() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtMLTJ.单位Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtMLTJ""中列""单位""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtMLTJ.单位Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 批号() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtMLTJ.批号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtMLTJ""中列""批号""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtMLTJ.批号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtMLTJ.数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtMLTJ""中列""数量""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtMLTJ.数量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 进价() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtMLTJ.进价Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtMLTJ""中列""进价""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtMLTJ.进价Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 销价() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtMLTJ.销价Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtMLTJ""中列""销价""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtMLTJ.销价Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 进价金额() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtMLTJ.进价金额Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtMLTJ""中列""进价金额""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtMLTJ.进价金额Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 售价金额() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtMLTJ.售价金额Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtMLTJ""中列""售价金额""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtMLTJ.售价金额Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 毛利润() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtMLTJ.毛利润Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtMLTJ""中列""毛利润""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtMLTJ.毛利润Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 收费员() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtMLTJ.收费员Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtMLTJ""中列""收费员""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtMLTJ.收费员Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 收费类型() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtMLTJ.收费类型Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtMLTJ""中列""收费类型""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtMLTJ.收费类型Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 收费日期() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtMLTJ.收费日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtMLTJ""中列""收费日期""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtMLTJ.收费日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is票据号Null() As Boolean
            Return Me.IsNull(Me.tabledtMLTJ.票据号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set票据号Null()
            Me(Me.tabledtMLTJ.票据号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is项目名称Null() As Boolean
            Return Me.IsNull(Me.tabledtMLTJ.项目名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set项目名称Null()
            Me(Me.tabledtMLTJ.项目名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is项目规格Null() As Boolean
            Return Me.IsNull(Me.tabledtMLTJ.项目规格Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set项目规格Null()
            Me(Me.tabledtMLTJ.项目规格Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is单位Null() As Boolean
            Return Me.IsNull(Me.tabledtMLTJ.单位Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set单位Null()
            Me(Me.tabledtMLTJ.单位Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is批号Null() As Boolean
            Return Me.IsNull(Me.tabledtMLTJ.批号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set批号Null()
            Me(Me.tabledtMLTJ.批号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is数量Null() As Boolean
            Return Me.IsNull(Me.tabledtMLTJ.数量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set数量Null()
            Me(Me.tabledtMLTJ.数量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is进价Null() As Boolean
            Return Me.IsNull(Me.tabledtMLTJ.进价Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set进价Null()
            Me(Me.tabledtMLTJ.进价Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is销价Null() As Boolean
            Return Me.IsNull(Me.tabledtMLTJ.销价Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set销价Null()
            Me(Me.tabledtMLTJ.销价Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is进价金额Null() As Boolean
            Return Me.IsNull(Me.tabledtMLTJ.进价金额Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set进价金额Null()
            Me(Me.tabledtMLTJ.进价金额Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is售价金额Null() As Boolean
            Return Me.IsNull(Me.tabledtMLTJ.售价金额Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set售价金额Null()
            Me(Me.tabledtMLTJ.售价金额Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is毛利润Null() As Boolean
            Return Me.IsNull(Me.tabledtMLTJ.毛利润Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set毛利润Null()
            Me(Me.tabledtMLTJ.毛利润Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is收费员Null() As Boolean
            Return Me.IsNull(Me.tabledtMLTJ.收费员Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set收费员Null()
            Me(Me.tabledtMLTJ.收费员Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is收费类型Null() As Boolean
            Return Me.IsNull(Me.tabledtMLTJ.收费类型Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set收费类型Null()
            Me(Me.tabledtMLTJ.收费类型Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is收费日期Null() As Boolean
            Return Me.IsNull(Me.tabledtMLTJ.收费日期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set收费日期Null()
            Me(Me.tabledtMLTJ.收费日期Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dsSFXMRow
        Inherits Global.System.Data.DataRow
        
        Private tabledsSFXM As dsSFXMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledsSFXM = CType(Me.Table,dsSFXMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 编号() As String
            Get
                Try 
                    Return CType(Me(Me.tabledsSFXM.编号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dsSFXM""中列""编号""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledsSFXM.编号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 项目种类() As String
            Get
                Try 
                    Return CType(Me(Me.tabledsSFXM.项目种类Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dsSFXM""中列""项目种类""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledsSFXM.项目种类Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 项目类型() As String
            Get
                Try 
                    Return CType(Me(Me.tabledsSFXM.项目类型Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dsSFXM""中列""项目类型""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledsSFXM.项目类型Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 项目名称() As String
            Get
                Try 
                    Return CType(Me(Me.tabledsSFXM.项目名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dsSFXM""中列""项目名称""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledsSFXM.项目名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 拼音码() As String
            Get
                Try 
                    Return CType(Me(Me.tabledsSFXM.拼音码Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dsSFXM""中列""拼音码""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledsSFXM.拼音码Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 规格() As String
            Get
                Try 
                    Return CType(Me(Me.tabledsSFXM.规格Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dsSFXM""中列""规格""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledsSFXM.规格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 单位() As String
            Get
                Try 
                    Return CType(Me(Me.tabledsSFXM.单位Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dsSFXM""中列""单位""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledsSFXM.单位Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 药品产地() As String
            Get
                Try 
                    Return CType(Me(Me.tabledsSFXM.药品产地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dsSFXM""中列""药品产地""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledsSFXM.药品产地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 售价() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledsSFXM.售价Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dsSFXM""中列""售价""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledsSFXM.售价Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 库存下限() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledsSFXM.库存下限Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dsSFXM""中列""库存下限""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledsSFXM.库存下限Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is编号Null() As Boolean
            Return Me.IsNull(Me.tabledsSFXM.编号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set编号Null()
            Me(Me.tabledsSFXM.编号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is项目种类Null() As Boolean
            Return Me.IsNull(Me.tabledsSFXM.项目种类Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set项目种类Null()
            Me(Me.tabledsSFXM.项目种类Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is项目类型Null() As Boolean
            Return Me.IsNull(Me.tabledsSFXM.项目类型Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set项目类型Null()
            Me(Me.tabledsSFXM.项目类型Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is项目名称Null() As Boolean
            Return Me.IsNull(Me.tabledsSFXM.项目名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set项目名称Null()
            Me(Me.tabledsSFXM.项目名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is拼音码Null() As Boolean
            Return Me.IsNull(Me.tabledsSFXM.拼音码Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set拼音码Null()
            Me(Me.tabledsSFXM.拼音码Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is规格Null() As Boolean
            Return Me.IsNull(Me.tabledsSFXM.规格Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set规格Null()
            Me(Me.tabledsSFXM.规格Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is单位Null() As Boolean
            Return Me.IsNull(Me.tabledsSFXM.单位Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set单位Null()
            Me(Me.tabledsSFXM.单位Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is药品产地Null() As Boolean
            Return Me.IsNull(Me.tabledsSFXM.药品产地Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set药品产地Null()
            Me(Me.tabledsSFXM.药品产地Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
