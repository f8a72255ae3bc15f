Partial Public Class DsPrint
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtFPRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtFP As dtFPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtFP = CType(Me.Table,dtFPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 项目种类() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtFP.项目种类Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtFP""中列""项目种类""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFP.项目种类Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 项目类型() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtFP.项目类型Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtFP""中列""项目类型""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFP.项目类型Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 项目编码() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtFP.项目编码Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtFP""中列""项目编码""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFP.项目编码Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 项目名称() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtFP.项目名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtFP""中列""项目名称""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFP.项目名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 项目规格() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtFP.项目规格Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtFP""中列""项目规格""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFP.项目规格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 单位() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtFP.单位Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtFP""中列""单位""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFP.单位Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 批号() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtFP.批号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtFP""中列""批号""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFP.批号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 进价() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtFP.进价Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtFP""中列""进价""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFP.进价Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 销价() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtFP.销价Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtFP""中列""销价""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFP.销价Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtFP.数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtFP""中列""数量""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFP.数量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 单项累计() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtFP.单项累计Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtFP""中列""单项累计""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFP.单项累计Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is项目种类Null() As Boolean
            Return Me.IsNull(Me.tabledtFP.项目种类Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set项目种类Null()
            Me(Me.tabledtFP.项目种类Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is项目类型Null() As Boolean
            Return Me.IsNull(Me.tabledtFP.项目类型Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set项目类型Null()
            Me(Me.tabledtFP.项目类型Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is项目编码Null() As Boolean
            Return Me.IsNull(Me.tabledtFP.项目编码Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set项目编码Null()
            Me(Me.tabledtFP.项目编码Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is项目名称Null() As Boolean
            Return Me.IsNull(Me.tabledtFP.项目名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set项目名称Null()
            Me(Me.tabledtFP.项目名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is项目规格Null() As Boolean
            Return Me.IsNull(Me.tabledtFP.项目规格Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set项目规格Null()
            Me(Me.tabledtFP.项目规格Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is单位Null() As Boolean
            Return Me.IsNull(Me.tabledtFP.单位Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set单位Null()
            Me(Me.tabledtFP.单位Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is批号Null() As Boolean
            Return Me.IsNull(Me.tabledtFP.批号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set批号Null()
            Me(Me.tabledtFP.批号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is进价Null() As Boolean
            Return Me.IsNull(Me.tabledtFP.进价Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set进价Null()
            Me(Me.tabledtFP.进价Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is销价Null() As Boolean
            Return Me.IsNull(Me.tabledtFP.销价Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set销价Null()
            Me(Me.tabledtFP.销价Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is数量Null() As Boolean
            Return Me.IsNull(Me.tabledtFP.数量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set数量Null()
            Me(Me.tabledtFP.数量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is单项累计Null() As Boolean
            Return Me.IsNull(Me.tabledtFP.单项累计Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set单项累计Null()
            Me(Me.tabledtFP.单项累计Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class 分类发票Row
        Inherits Global.System.Data.DataRow
        
        Private table分类发票 As 分类发票DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table分类发票 = CType(Me.Table,分类发票DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 票据号() As String
            Get
                Try 
                    Return CType(Me(Me.table分类发票.票据号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""分类发票""中列""票据号""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table分类发票.票据号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 病人姓名() As String
            Get
                Try 
                    Return CType(Me(Me.table分类发票.病人姓名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""分类发票""中列""病人姓名""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table分类发票.病人姓名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 收费日期() As Date
            Get
                Try 
                    Return CType(Me(Me.table分类发票.收费日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""分类发票""中列""收费日期""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table分类发票.收费日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 项目名称() As String
            Get
                Try 
                    Return CType(Me(Me.table分类发票.项目名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""分类发票""中列""项目名称""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table分类发票.项目名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 单位() As String
            Get
                Try 
                    Return CType(Me(Me.table分类发票.单位Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""分类发票""中列""单位""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table分类发票.单位Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table分类发票.数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""分类发票""中列""数量""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table分类发票.数量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 单价() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table分类发票.单价Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""分类发票""中列""单价""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table分类发票.单价Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 金额() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table分类发票.金额Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""分类发票""中列""金额""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table分类发票.金额Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 收费员() As String
            Get
                Try 
                    Return CType(Me(Me.table分类发票.收费员Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""分类发票""中列""收费员""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.table分类发票.收费员Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is票据号Null() As Boolean
            Return Me.IsNull(Me.table分类发票.票据号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set票据号Null()
            Me(Me.table分类发票.票据号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is病人姓名Null() As Boolean
            Return Me.IsNull(Me.table分类发票.病人姓名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set病人姓名Null()
            Me(Me.table分类发票.病人姓名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is收费日期Null() As Boolean
            Return Me.IsNull(Me.table分类发票.收费日期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set收费日期Null()
            Me(Me.table分类发票.收费日期Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is项目名称Null() As Boolean
            Return Me.IsNull(Me.table分类发票.项目名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set项目名称Null()
            Me(Me.table分类发票.项目名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is单位Null() As Boolean
            Return Me.IsNull(Me.table分类发票.单位Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set单位Null()
            Me(Me.table分类发票.单位Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is数量Null() As Boolean
            Return Me.IsNull(Me.table分类发票.数量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set数量Null()
            Me(Me.table分类发票.数量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is单价Null() As Boolean
            Return Me.IsNull(Me.table分类发票.单价Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set单价Null()
            Me(Me.table分类发票.单价Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is金额Null() As Boolean
            Return Me.IsNull(Me.table分类发票.金额Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set金额Null()
            Me(Me.table分类发票.金额Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is收费员Null() As Boolean
            Return Me.IsNull(Me.table分类发票.收费员Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set收费员Null()
            Me(Me.table分类发票.收费员Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtYPKCRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtYPKC As dtYPKCDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtYPKC = CType(Me.Table,dtYPKCDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 药品编码() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtYPKC.药品编码Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtYPKC""中列""药品编码""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtYPKC.药品编码Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 药品名称() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtYPKC.药品名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtYPKC""中列""药品名称""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtYPKC.药品名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 规格() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtYPKC.规格Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtYPKC""中列""规格""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtYPKC.规格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 产地() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtYPKC.产地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtYPKC""中列""产地""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtYPKC.产地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 单位() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtYPKC.单位Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtYPKC""中列""单位""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtYPKC.单位Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 批号() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtYPKC.批号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtYPKC""中列""批号""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtYPKC.批号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 进价() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtYPKC.进价Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtYPKC""中列""进价""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtYPKC.进价Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 售价() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtYPKC.售价Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtYPKC""中列""售价""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtYPKC.售价Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 库存数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtYPKC.库存数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtYPKC""中列""库存数量""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtYPKC.库存数量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 进价金额() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtYPKC.进价金额Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtYPKC""中列""进价金额""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtYPKC.进价金额Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 售价金额() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtYPKC.售价金额Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtYPKC""中列""售价金额""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtYPKC.售价金额Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 有效期() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtYPKC.有效期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtYPKC""中列""有效期""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtYPKC.有效期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is药品编码Null() As Boolean
            Return Me.IsNull(Me.tabledtYPKC.药品编码Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set药品编码Null()
            Me(Me.tabledtYPKC.药品编码Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is药品名称Null() As Boolean
            Return Me.IsNull(Me.tabledtYPKC.药品名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set药品名称Null()
            Me(Me.tabledtYPKC.药品名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is规格Null() As Boolean
            Return Me.IsNull(Me.tabledtYPKC.规格Column)
        End Function
        
    End Class
    
End Class
