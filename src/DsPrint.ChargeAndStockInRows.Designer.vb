Partial Public Class DsPrint
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dsSFXMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is售价Null() As Boolean
            Return Me.IsNull(Me.tabledsSFXM.售价Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set售价Null()
            Me(Me.tabledsSFXM.售价Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is库存下限Null() As Boolean
            Return Me.IsNull(Me.tabledsSFXM.库存下限Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set库存下限Null()
            Me(Me.tabledsSFXM.库存下限Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtPTSFRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtPTSF As dtPTSFDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtPTSF = CType(Me.Table,dtPTSFDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 票据号() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPTSF.票据号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtPTSF""中列""票据号""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPTSF.票据号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 病人姓名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPTSF.病人姓名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtPTSF""中列""病人姓名""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPTSF.病人姓名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 医生姓名() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPTSF.医生姓名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtPTSF""中列""医生姓名""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPTSF.医生姓名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 项目名称() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPTSF.项目名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtPTSF""中列""项目名称""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPTSF.项目名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 项目规格() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPTSF.项目规格Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtPTSF""中列""项目规格""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPTSF.项目规格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 单位() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPTSF.单位Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtPTSF""中列""单位""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPTSF.单位Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPTSF.数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtPTSF""中列""数量""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPTSF.数量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 单价() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPTSF.单价Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtPTSF""中列""单价""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPTSF.单价Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 小计() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPTSF.小计Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtPTSF""中列""小计""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPTSF.小计Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 总金额() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPTSF.总金额Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtPTSF""中列""总金额""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPTSF.总金额Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 收费日期() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtPTSF.收费日期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtPTSF""中列""收费日期""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPTSF.收费日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 收费员() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPTSF.收费员Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtPTSF""中列""收费员""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPTSF.收费员Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is票据号Null() As Boolean
            Return Me.IsNull(Me.tabledtPTSF.票据号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set票据号Null()
            Me(Me.tabledtPTSF.票据号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is病人姓名Null() As Boolean
            Return Me.IsNull(Me.tabledtPTSF.病人姓名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set病人姓名Null()
            Me(Me.tabledtPTSF.病人姓名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is医生姓名Null() As Boolean
            Return Me.IsNull(Me.tabledtPTSF.医生姓名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set医生姓名Null()
            Me(Me.tabledtPTSF.医生姓名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is项目名称Null() As Boolean
            Return Me.IsNull(Me.tabledtPTSF.项目名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set项目名称Null()
            Me(Me.tabledtPTSF.项目名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is项目规格Null() As Boolean
            Return Me.IsNull(Me.tabledtPTSF.项目规格Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set项目规格Null()
            Me(Me.tabledtPTSF.项目规格Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is单位Null() As Boolean
            Return Me.IsNull(Me.tabledtPTSF.单位Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set单位Null()
            Me(Me.tabledtPTSF.单位Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is数量Null() As Boolean
            Return Me.IsNull(Me.tabledtPTSF.数量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set数量Null()
            Me(Me.tabledtPTSF.数量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is单价Null() As Boolean
            Return Me.IsNull(Me.tabledtPTSF.单价Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set单价Null()
            Me(Me.tabledtPTSF.单价Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is小计Null() As Boolean
            Return Me.IsNull(Me.tabledtPTSF.小计Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set小计Null()
            Me(Me.tabledtPTSF.小计Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is总金额Null() As Boolean
            Return Me.IsNull(Me.tabledtPTSF.总金额Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set总金额Null()
            Me(Me.tabledtPTSF.总金额Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is收费日期Null() As Boolean
            Return Me.IsNull(Me.tabledtPTSF.收费日期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set收费日期Null()
            Me(Me.tabledtPTSF.收费日期Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is收费员Null() As Boolean
            Return Me.IsNull(Me.tabledtPTSF.收费员Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set收费员Null()
            Me(Me.tabledtPTSF.收费员Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtSFTJRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtSFTJ As dtSFTJDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtSFTJ = CType(Me.Table,dtSFTJDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 票据号() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSFTJ.票据号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtSFTJ""中列""票据号""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSFTJ.票据号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 项目名称() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSFTJ.项目名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtSFTJ""中列""项目名称""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSFTJ.项目名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 项目规格() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSFTJ.项目规格Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtSFTJ""中列""项目规格""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSFTJ.项目规格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 单位() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSFTJ.单位Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtSFTJ""中列""单位""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSFTJ.单位Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtSFTJ.数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtSFTJ""中列""数量""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSFTJ.数量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 销价() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtSFTJ.销价Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtSFTJ""中列""销价""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSFTJ.销价Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 售价金额() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtSFTJ.售价金额Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtSFTJ""中列""售价金额""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSFTJ.售价金额Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 收费员() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSFTJ.收费员Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtSFTJ""中列""收费员""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSFTJ.收费员Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 收费类型() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSFTJ.收费类型Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtSFTJ""中列""收费类型""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSFTJ.收费类型Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 收费日期() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtSFTJ.收费日期Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtSFTJ""中列""收费日期""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtSFTJ.收费日期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is票据号Null() As Boolean
            Return Me.IsNull(Me.tabledtSFTJ.票据号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set票据号Null()
            Me(Me.tabledtSFTJ.票据号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is项目名称Null() As Boolean
            Return Me.IsNull(Me.tabledtSFTJ.项目名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set项目名称Null()
            Me(Me.tabledtSFTJ.项目名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is项目规格Null() As Boolean
            Return Me.IsNull(Me.tabledtSFTJ.项目规格Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set项目规格Null()
            Me(Me.tabledtSFTJ.项目规格Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is单位Null() As Boolean
            Return Me.IsNull(Me.tabledtSFTJ.单位Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set单位Null()
            Me(Me.tabledtSFTJ.单位Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is数量Null() As Boolean
            Return Me.IsNull(Me.tabledtSFTJ.数量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set数量Null()
            Me(Me.tabledtSFTJ.数量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is销价Null() As Boolean
            Return Me.IsNull(Me.tabledtSFTJ.销价Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set销价Null()
            Me(Me.tabledtSFTJ.销价Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is售价金额Null() As Boolean
            Return Me.IsNull(Me.tabledtSFTJ.售价金额Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set售价金额Null()
            Me(Me.tabledtSFTJ.售价金额Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is收费员Null() As Boolean
            Return Me.IsNull(Me.tabledtSFTJ.收费员Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set收费员Null()
            Me(Me.tabledtSFTJ.收费员Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is收费类型Null() As Boolean
            Return Me.IsNull(Me.tabledtSFTJ.收费类型Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set收费类型Null()
            Me(Me.tabledtSFTJ.收费类型Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is收费日期Null() As Boolean
            Return Me.IsNull(Me.tabledtSFTJ.收费日期Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set收费日期Null()
            Me(Me.tabledtSFTJ.收费日期Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtYPRKRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtYPRK As dtYPRKDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtYPRK = CType(Me.Table,dtYPRKDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 名称() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtYPRK.名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtYPRK""中列""名称""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtYPRK.名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 规格() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtYPRK.规格Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtYPRK""中列""规格""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtYPRK.规格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 单位() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtYPRK.单位Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtYPRK""中列""单位""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtYPRK.单位Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 批号() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtYPRK.批号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtYPRK""中列""批号""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtYPRK.批号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 产地() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtYPRK.产地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtYPRK""中列""产地""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtYPRK.产地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 有效期() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtYPRK.有效期Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtYPRK""中列""有效期""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtYPRK.有效期Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtYPRK.数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtYPRK""中列""数量""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtYPRK.数量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 进价() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtYPRK.进价Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("表""dtYPRK""中列""进价""的值为 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tabledtYPRK.进价Column) = value
            End Set
        End Property
        
    End Class
    
End Class
