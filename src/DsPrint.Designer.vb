'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsPrint"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsPrint
    Inherits Global.System.Data.DataSet
    
    Private table销售明细 As 销售明细DataTable
    
    Private table销售统计 As 销售统计DataTable

    Private tabledtFP As dtFPDataTable

    Private table分类发票 As 分类发票DataTable

    Private tabledtYPKC As dtYPKCDataTable

    Private tabledtYXQ As dtYXQDataTable

    Private tabledtDGYP As dtDGYPDataTable

    Private tabledtRKTJ As dtRKTJDataTable

    Private tabledtMLTJ As dtMLTJDataTable

    Private tabledsSFXM As dsSFXMDataTable

    Private tabledtPTSF As dtPTSFDataTable

    Private tabledtSFTJ As dtSFTJDataTable

    Private tabledtYPRK As dtYPRKDataTable

    Private table医生工作统计 As 医生工作统计DataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("销售明细")) Is Nothing) Then
                MyBase.Tables.Add(New 销售明细DataTable(ds.Tables("销售明细")))
            End If
            If (Not (ds.Tables("销售统计")) Is Nothing) Then
                MyBase.Tables.Add(New 销售统计DataTable(ds.Tables("销售统计")))
            End If
            If (Not (ds.Tables("dtFP")) Is Nothing) Then
                MyBase.Tables.Add(New dtFPDataTable(ds.Tables("dtFP")))
            End If
            If (Not (ds.Tables("分类发票")) Is Nothing) Then
                MyBase.Tables.Add(New 分类发票DataTable(ds.Tables("分类发票")))
            End If
            If (Not (ds.Tables("dtYPKC")) Is Nothing) Then
                MyBase.Tables.Add(New dtYPKCDataTable(ds.Tables("dtYPKC")))
            End If
            If (Not (ds.Tables("dtYXQ")) Is Nothing) Then
                MyBase.Tables.Add(New dtYXQDataTable(ds.Tables("dtYXQ")))
            End If
            If (Not (ds.Tables("dtDGYP")) Is Nothing) Then
                MyBase.Tables.Add(New dtDGYPDataTable(ds.Tables("dtDGYP")))
            End If
            If (Not (ds.Tables("dtRKTJ")) Is Nothing) Then
                MyBase.Tables.Add(New dtRKTJDataTable(ds.Tables("dtRKTJ")))
            End If
            If (Not (ds.Tables("dtMLTJ")) Is Nothing) Then
                MyBase.Tables.Add(New dtMLTJDataTable(ds.Tables("dtMLTJ")))
            End If
            If (Not (ds.Tables("dsSFXM")) Is Nothing) Then
                MyBase.Tables.Add(New dsSFXMDataTable(ds.Tables("dsSFXM")))
            End If
            If (Not (ds.Tables("dtPTSF")) Is Nothing) Then
                MyBase.Tables.Add(New dtPTSFDataTable(ds.Tables("dtPTSF")))
            End If
            If (Not (ds.Tables("dtSFTJ")) Is Nothing) Then
                MyBase.Tables.Add(New dtSFTJDataTable(ds.Tables("dtSFTJ")))
            End If
            If (Not (ds.Tables("dtYPRK")) Is Nothing) Then
                MyBase.Tables.Add(New dtYPRKDataTable(ds.Tables("dtYPRK")))
            End If
            If (Not (ds.Tables("医生工作统计")) Is Nothing) Then
                MyBase.Tables.Add(New 医生工作统计DataTable(ds.Tables("医生工作统计")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property 销售明细() As 销售明细DataTable
        Get
            Return Me.table销售明细
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property 销售统计() As 销售统计DataTable
        Get
            Return Me.table销售统计
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property dtFP() As dtFPDataTable
        Get
            Return Me.tabledtFP
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property 分类发票() As 分类发票DataTable
        Get
            Return Me.table分类发票
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property dtYPKC() As dtYPKCDataTable
        Get
            Return Me.tabledtYPKC
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property dtYXQ() As dtYXQDataTable
        Get
            Return Me.tabledtYXQ
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property dtDGYP() As dtDGYPDataTable
        Get
            Return Me.tabledtDGYP
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property dtRKTJ() As dtRKTJDataTable
        Get
            Return Me.tabledtRKTJ
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property dtMLTJ() As dtMLTJDataTable
        Get
            Return Me.tabledtMLTJ
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property dsSFXM() As dsSFXMDataTable
        Get
            Return Me.tabledsSFXM
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property dtPTSF() As dtPTSFDataTable
        Get
            Return Me.tabledtPTSF
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property dtSFTJ() As dtSFTJDataTable
        Get
            Return Me.tabledtSFTJ
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property dtYPRK() As dtYPRKDataTable
        Get
            Return Me.tabledtYPRK
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property 医生工作统计() As 医生工作统计DataTable
        Get
            Return Me.table医生工作统计
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible), _
     Global.System.ComponentModel.BrowsableAttribute(True)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsPrint = CType(MyBase.Clone, DsPrint)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("销售明细")) Is Nothing) Then
                MyBase.Tables.Add(New 销售明细DataTable(ds.Tables("销售明细")))
            End If
            If (Not (ds.Tables("销售统计")) Is Nothing) Then
                MyBase.Tables.Add(New 销售统计DataTable(ds.Tables("销售统计")))
            End If
            If (Not (ds.Tables("dtFP")) Is Nothing) Then
                MyBase.Tables.Add(New dtFPDataTable(ds.Tables("dtFP")))
            End If
            If (Not (ds.Tables("分类发票")) Is Nothing) Then
                MyBase.Tables.Add(New 分类发票DataTable(ds.Tables("分类发票")))
            End If
            If (Not (ds.Tables("dtYPKC")) Is Nothing) Then
                MyBase.Tables.Add(New dtYPKCDataTable(ds.Tables("dtYPKC")))
            End If
            If (Not (ds.Tables("dtYXQ")) Is Nothing) Then
                MyBase.Tables.Add(New dtYXQDataTable(ds.Tables("dtYXQ")))
            End If
            If (Not (ds.Tables("dtDGYP")) Is Nothing) Then
                MyBase.Tables.Add(New dtDGYPDataTable(ds.Tables("dtDGYP")))
            End If
            If (Not (ds.Tables("dtRKTJ")) Is Nothing) Then
                MyBase.Tables.Add(New dtRKTJDataTable(ds.Tables("dtRKTJ")))
            End If
            If (Not (ds.Tables("dtMLTJ")) Is Nothing) Then
                MyBase.Tables.Add(New dtMLTJDataTable(ds.Tables("dtMLTJ")))
            End If
            If (Not (ds.Tables("dsSFXM")) Is Nothing) Then
                MyBase.Tables.Add(New dsSFXMDataTable(ds.Tables("dsSFXM")))
            End If
            If (Not (ds.Tables("dtPTSF")) Is Nothing) Then
                MyBase.Tables.Add(New dtPTSFDataTable(ds.Tables("dtPTSF")))
            End If
            If (Not (ds.Tables("dtSFTJ")) Is Nothing) Then
                MyBase.Tables.Add(New dtSFTJDataTable(ds.Tables("dtSFTJ")))
            End If
            If (Not (ds.Tables("dtYPRK")) Is Nothing) Then
                MyBase.Tables.Add(New dtYPRKDataTable(ds.Tables("dtYPRK")))
            End If
            If (Not (ds.Tables("医生工作统计")) Is Nothing) Then
                MyBase.Tables.Add(New 医生工作统计DataTable(ds.Tables("医生工作统计")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.table销售明细 = CType(MyBase.Tables("销售明细"), 销售明细DataTable)
        If (initTable = True) Then
            If (Not (Me.table销售明细) Is Nothing) Then
                Me.table销售明细.InitVars()
            End If
        End If
        Me.table销售统计 = CType(MyBase.Tables("销售统计"), 销售统计DataTable)
        If (initTable = True) Then
            If (Not (Me.table销售统计) Is Nothing) Then
                Me.table销售统计.InitVars()
            End If
        End If
        Me.tabledtFP = CType(MyBase.Tables("dtFP"), dtFPDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtFP) Is Nothing) Then
                Me.tabledtFP.InitVars()
            End If
        End If
        Me.table分类发票 = CType(MyBase.Tables("分类发票"), 分类发票DataTable)
        If (initTable = True) Then
            If (Not (Me.table分类发票) Is Nothing) Then
                Me.table分类发票.InitVars()
            End If
        End If
        Me.tabledtYPKC = CType(MyBase.Tables("dtYPKC"), dtYPKCDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtYPKC) Is Nothing) Then
                Me.tabledtYPKC.InitVars()
            End If
        End If
        Me.tabledtYXQ = CType(MyBase.Tables("dtYXQ"), dtYXQDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtYXQ) Is Nothing) Then
                Me.tabledtYXQ.InitVars()
            End If
        End If
        Me.tabledtDGYP = CType(MyBase.Tables("dtDGYP"), dtDGYPDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtDGYP) Is Nothing) Then
                Me.tabledtDGYP.InitVars()
            End If
        End If
        Me.tabledtRKTJ = CType(MyBase.Tables("dtRKTJ"), dtRKTJDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtRKTJ) Is Nothing) Then
                Me.tabledtRKTJ.InitVars()
            End If
        End If
        Me.tabledtMLTJ = CType(MyBase.Tables("dtMLTJ"), dtMLTJDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtMLTJ) Is Nothing) Then
                Me.tabledtMLTJ.InitVars()
            End If
        End If
        Me.tabledsSFXM = CType(MyBase.Tables("dsSFXM"), dsSFXMDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledsSFXM) Is Nothing) Then
                Me.tabledsSFXM.InitVars()
            End If
        End If
        Me.tabledtPTSF = CType(MyBase.Tables("dtPTSF"), dtPTSFDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtPTSF) Is Nothing) Then
                Me.tabledtPTSF.InitVars()
            End If
        End If
        Me.tabledtSFTJ = CType(MyBase.Tables("dtSFTJ"), dtSFTJDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtSFTJ) Is Nothing) Then
                Me.tabledtSFTJ.InitVars()
            End If
        End If
        Me.tabledtYPRK = CType(MyBase.Tables("dtYPRK"), dtYPRKDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtYPRK) Is Nothing) Then
                Me.tabledtYPRK.InitVars()
            End If
        End If
        Me.table医生工作统计 = CType(MyBase.Tables("医生工作统计"), 医生工作统计DataTable)
        If (initTable = True) Then
            If (Not (Me.table医生工作统计) Is Nothing) Then
                Me.table医生工作统计.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "DsPrint"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPrint.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.table销售明细 = New 销售明细DataTable()
        MyBase.Tables.Add(Me.table销售明细)
        Me.table销售统计 = New 销售统计DataTable()
        MyBase.Tables.Add(Me.table销售统计)
        Me.tabledtFP = New dtFPDataTable
        MyBase.Tables.Add(Me.tabledtFP)
        Me.table分类发票 = New 分类发票DataTable()
        MyBase.Tables.Add(Me.table分类发票)
        Me.tabledtYPKC = New dtYPKCDataTable
        MyBase.Tables.Add(Me.tabledtYPKC)
        Me.tabledtYXQ = New dtYXQDataTable
        MyBase.Tables.Add(Me.tabledtYXQ)
        Me.tabledtDGYP = New dtDGYPDataTable
        MyBase.Tables.Add(Me.tabledtDGYP)
        Me.tabledtRKTJ = New dtRKTJDataTable
        MyBase.Tables.Add(Me.tabledtRKTJ)
        Me.tabledtMLTJ = New dtMLTJDataTable
        MyBase.Tables.Add(Me.tabledtMLTJ)
        Me.tabledsSFXM = New dsSFXMDataTable
        MyBase.Tables.Add(Me.tabledsSFXM)
        Me.tabledtPTSF = New dtPTSFDataTable
        MyBase.Tables.Add(Me.tabledtPTSF)
        Me.tabledtSFTJ = New dtSFTJDataTable
        MyBase.Tables.Add(Me.tabledtSFTJ)
        Me.tabledtYPRK = New dtYPRKDataTable
        MyBase.Tables.Add(Me.tabledtYPRK)
        Me.table医生工作统计 = New 医生工作统计DataTable()
        MyBase.Tables.Add(Me.table医生工作统计)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerialize销售明细() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerialize销售统计() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializedtFP() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerialize分类发票() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializedtYPKC() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializedtYXQ() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializedtDGYP() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializedtRKTJ() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializedtMLTJ() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializedsSFXM() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializedtPTSF() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializedtSFTJ() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializedtYPRK() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerialize医生工作统计() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DsPrint = New DsPrint()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class 销售明细DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private column收费日期 As Global.System.Data.DataColumn

        Private column票据号 As Global.System.Data.DataColumn

        Private column项目名称 As Global.System.Data.DataColumn

        Private column项目规格 As Global.System.Data.DataColumn

        Private column单位 As Global.System.Data.DataColumn

        Private column批号 As Global.System.Data.DataColumn

        Private column数量 As Global.System.Data.DataColumn

        Private column销价 As Global.System.Data.DataColumn

        Private column售价金额 As Global.System.Data.DataColumn

        Private column收费员 As Global.System.Data.DataColumn

        Private column收费类型 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "销售明细"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 收费日期Column() As Global.System.Data.DataColumn
            Get
                Return Me.column收费日期
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 票据号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column票据号
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 项目名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column项目名称
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 项目规格Column() As Global.System.Data.DataColumn
            Get
                Return Me.column项目规格
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 单位Column() As Global.System.Data.DataColumn
            Get
                Return Me.column单位
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 批号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column批号
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column数量
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 销价Column() As Global.System.Data.DataColumn
            Get
                Return Me.column销价
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 售价金额Column() As Global.System.Data.DataColumn
            Get
                Return Me.column售价金额
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 收费员Column() As Global.System.Data.DataColumn
            Get
                Return Me.column收费员
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property 收费类型Column() As Global.System.Data.DataColumn
            Get
                Return Me.column收费类型
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
        Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 销售明细Row
            Get
                Return CType(Me.Rows(index), 销售明细Row)
            End Get
        End Property

        Public Event 销售明细RowChanging As 销售明细RowChangeEventHandler

    End Class

    Public Class dtMLTJDataTable
        Inherits Global.System.Data.DataTable

        Friend 票据号Column, 项目名称Column, 项目规格Column, 单位Column, 批号Column, 数量Column, 进价Column, 销价Column, 进价金额Column, 售价金额Column, 毛利润Column, 收费员Column, 收费类型Column, 收费日期Column As Global.System.Data.DataColumn

        Public Sub New()
            Me.TableName = "dtMLTJ"
            Me.InitClass()
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
            Me.票据号Column = MyBase.Columns("票据号")
            Me.项目名称Column = MyBase.Columns("项目名称")
            Me.项目规格Column = MyBase.Columns("项目规格")
            Me.单位Column = MyBase.Columns("单位")
            Me.批号Column = MyBase.Columns("批号")
            Me.数量Column = MyBase.Columns("数量")
            Me.进价Column = MyBase.Columns("进价")
            Me.销价Column = MyBase.Columns("销价")
            Me.进价金额Column = MyBase.Columns("进价金额")
            Me.售价金额Column = MyBase.Columns("售价金额")
            Me.毛利润Column = MyBase.Columns("毛利润")
            Me.收费员Column = MyBase.Columns("收费员")
            Me.收费类型Column = MyBase.Columns("收费类型")
            Me.收费日期Column = MyBase.Columns("收费日期")
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("票据号", GetType(String))
            MyBase.Columns.Add("项目名称", GetType(String))
            MyBase.Columns.Add("项目规格", GetType(String))
            MyBase.Columns.Add("单位", GetType(String))
            MyBase.Columns.Add("批号", GetType(String))
            MyBase.Columns.Add("数量", GetType(Decimal))
            MyBase.Columns.Add("进价", GetType(Decimal))
            MyBase.Columns.Add("销价", GetType(Decimal))
            MyBase.Columns.Add("进价金额", GetType(Decimal))
            MyBase.Columns.Add("售价金额", GetType(Decimal))
            MyBase.Columns.Add("毛利润", GetType(Decimal))
            MyBase.Columns.Add("收费员", GetType(String))
            MyBase.Columns.Add("收费类型", GetType(String))
            MyBase.Columns.Add("收费日期", GetType(Date))
            Me.InitVars()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtMLTJRow(builder)
        End Function
    End Class

    Public Class dsSFXMDataTable
        Inherits Global.System.Data.DataTable

        Friend 编号Column, 项目种类Column, 项目类型Column, 项目名称Column, 拼音码Column, 规格Column, 单位Column, 药品产地Column, 售价Column, 库存下限Column As Global.System.Data.DataColumn

        Public Sub New()
            Me.TableName = "dsSFXM"
            Me.InitClass()
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
            Me.编号Column = MyBase.Columns("编号")
            Me.项目种类Column = MyBase.Columns("项目种类")
            Me.项目类型Column = MyBase.Columns("项目类型")
            Me.项目名称Column = MyBase.Columns("项目名称")
            Me.拼音码Column = MyBase.Columns("拼音码")
            Me.规格Column = MyBase.Columns("规格")
            Me.单位Column = MyBase.Columns("单位")
            Me.药品产地Column = MyBase.Columns("药品产地")
            Me.售价Column = MyBase.Columns("售价")
            Me.库存下限Column = MyBase.Columns("库存下限")
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("编号", GetType(String))
            MyBase.Columns.Add("项目种类", GetType(String))
            MyBase.Columns.Add("项目类型", GetType(String))
            MyBase.Columns.Add("项目名称", GetType(String))
            MyBase.Columns.Add("拼音码", GetType(String))
            MyBase.Columns.Add("规格", GetType(String))
            MyBase.Columns.Add("单位", GetType(String))
            MyBase.Columns.Add("药品产地", GetType(String))
            MyBase.Columns.Add("售价", GetType(Decimal))
            MyBase.Columns.Add("库存下限", GetType(Decimal))
            Me.InitVars()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dsSFXMRow(builder)
        End Function
    End Class

    Public Class dtPTSFDataTable
        Inherits Global.System.Data.DataTable

        Friend 票据号Column, 病人姓名Column, 医生姓名Column, 项目名称Column, 项目规格Column, 单位Column, 数量Column, 单价Column, 小计Column, 总金额Column, 收费日期Column, 收费员Column As Global.System.Data.DataColumn

        Public Sub New()
            Me.TableName = "dtPTSF"
            Me.InitClass()
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
            Me.票据号Column = MyBase.Columns("票据号")
            Me.病人姓名Column = MyBase.Columns("病人姓名")
            Me.医生姓名Column = MyBase.Columns("医生姓名")
            Me.项目名称Column = MyBase.Columns("项目名称")
            Me.项目规格Column = MyBase.Columns("项目规格")
            Me.单位Column = MyBase.Columns("单位")
            Me.数量Column = MyBase.Columns("数量")
            Me.单价Column = MyBase.Columns("单价")
            Me.小计Column = MyBase.Columns("小计")
            Me.总金额Column = MyBase.Columns("总金额")
            Me.收费日期Column = MyBase.Columns("收费日期")
            Me.收费员Column = MyBase.Columns("收费员")
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("票据号", GetType(String))
            MyBase.Columns.Add("病人姓名", GetType(String))
            MyBase.Columns.Add("医生姓名", GetType(String))
            MyBase.Columns.Add("项目名称", GetType(String))
            MyBase.Columns.Add("项目规格", GetType(String))
            MyBase.Columns.Add("单位", GetType(String))
            MyBase.Columns.Add("数量", GetType(Decimal))
            MyBase.Columns.Add("单价", GetType(Decimal))
            MyBase.Columns.Add("小计", GetType(Decimal))
            MyBase.Columns.Add("总金额", GetType(Decimal))
            MyBase.Columns.Add("收费日期", GetType(Date))
            MyBase.Columns.Add("收费员", GetType(String))
            Me.InitVars()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtPTSFRow(builder)
        End Function
    End Class

    Public Class dtSFTJDataTable
        Inherits Global.System.Data.DataTable

        Friend 票据号Column, 项目名称Column, 项目规格Column, 单位Column, 数量Column, 销价Column, 售价金额Column, 收费员Column, 收费类型Column, 收费日期Column As Global.System.Data.DataColumn

        Public Sub New()
            Me.TableName = "dtSFTJ"
            Me.InitClass()
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
            Me.票据号Column = MyBase.Columns("票据号")
            Me.项目名称Column = MyBase.Columns("项目名称")
            Me.项目规格Column = MyBase.Columns("项目规格")
            Me.单位Column = MyBase.Columns("单位")
            Me.数量Column = MyBase.Columns("数量")
            Me.销价Column = MyBase.Columns("销价")
            Me.售价金额Column = MyBase.Columns("售价金额")
            Me.收费员Column = MyBase.Columns("收费员")
            Me.收费类型Column = MyBase.Columns("收费类型")
            Me.收费日期Column = MyBase.Columns("收费日期")
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("票据号", GetType(String))
            MyBase.Columns.Add("项目名称", GetType(String))
            MyBase.Columns.Add("项目规格", GetType(String))
            MyBase.Columns.Add("单位", GetType(String))
            MyBase.Columns.Add("数量", GetType(Decimal))
            MyBase.Columns.Add("销价", GetType(Decimal))
            MyBase.Columns.Add("售价金额", GetType(Decimal))
            MyBase.Columns.Add("收费员", GetType(String))
            MyBase.Columns.Add("收费类型", GetType(String))
            MyBase.Columns.Add("收费日期", GetType(String))
            Me.InitVars()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtSFTJRow(builder)
        End Function
    End Class

    Public Class dtYPRKDataTable
        Inherits Global.System.Data.DataTable

        Friend 名称Column, 规格Column, 单位Column, 批号Column, 产地Column, 有效期Column, 数量Column, 进价Column As Global.System.Data.DataColumn

        Public Sub New()
            Me.TableName = "dtYPRK"
            Me.InitClass()
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
            Me.名称Column = MyBase.Columns("名称")
            Me.规格Column = MyBase.Columns("规格")
            Me.单位Column = MyBase.Columns("单位")
            Me.批号Column = MyBase.Columns("批号")
            Me.产地Column = MyBase.Columns("产地")
            Me.有效期Column = MyBase.Columns("有效期")
            Me.数量Column = MyBase.Columns("数量")
            Me.进价Column = MyBase.Columns("进价")
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("名称", GetType(String))
            MyBase.Columns.Add("规格", GetType(String))
            MyBase.Columns.Add("单位", GetType(String))
            MyBase.Columns.Add("批号", GetType(String))
            MyBase.Columns.Add("产地", GetType(String))
            MyBase.Columns.Add("有效期", GetType(Date))
            MyBase.Columns.Add("数量", GetType(Decimal))
            MyBase.Columns.Add("进价", GetType(Decimal))
            Me.InitVars()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtYPRKRow(builder)
        End Function
    End Class

    Public Class 医生工作统计DataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            Me.TableName = "医生工作统计"
            Me.InitClass()
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("医生", GetType(String))
            MyBase.Columns.Add("合计", GetType(Decimal))
        End Sub
    End Class

    Public Class 销售明细Row
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class 销售统计Row
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class 销售明细RowChangeEvent
        Inherits Global.System.EventArgs

        Public ReadOnly Property Row As 销售明细Row

        Public ReadOnly Property Action As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As 销售明细Row, ByVal action As Global.System.Data.DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Public Class 销售统计RowChangeEvent
        Inherits Global.System.EventArgs

        Public ReadOnly Property Row As 销售统计Row

        Public ReadOnly Property Action As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As 销售统计Row, ByVal action As Global.System.Data.DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Public Class dtFPRowChangeEvent
        Inherits Global.System.EventArgs

        Public ReadOnly Property Row As dtFPRow

        Public ReadOnly Property Action As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As dtFPRow, ByVal action As Global.System.Data.DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Public Class 分类发票RowChangeEvent
        Inherits Global.System.EventArgs

        Public ReadOnly Property Row As 分类发票Row

        Public ReadOnly Property Action As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As 分类发票Row, ByVal action As Global.System.Data.DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Public Class dtYPKCRowChangeEvent
        Inherits Global.System.EventArgs

        Public ReadOnly Property Row As dtYPKCRow

        Public ReadOnly Property Action As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As dtYPKCRow, ByVal action As Global.System.Data.DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Public Class dtYXQRowChangeEvent
        Inherits Global.System.EventArgs

        Public ReadOnly Property Row As dtYXQRow

        Public ReadOnly Property Action As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As dtYXQRow, ByVal action As Global.System.Data.DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Public Class dtDGYPRowChangeEvent
        Inherits Global.System.EventArgs

        Public ReadOnly Property Row As dtDGYPRow

        Public ReadOnly Property Action As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As dtDGYPRow, ByVal action As Global.System.Data.DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Public Class dtRKTJRowChangeEvent
        Inherits Global.System.EventArgs

        Public ReadOnly Property Row As dtRKTJRow

        Public ReadOnly Property Action As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As dtRKTJRow, ByVal action As Global.System.Data.DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Public Delegate Sub 销售明细RowChangeEventHandler(ByVal sender As Object, ByVal e As 销售明细RowChangeEvent)

    Public Delegate Sub 销售统计RowChangeEventHandler(ByVal sender As Object, ByVal e As 销售统计RowChangeEvent)

    Public Delegate Sub dtFPRowChangeEventHandler(ByVal sender As Object, ByVal e As dtFPRowChangeEvent)

    Public Delegate Sub 分类发票RowChangeEventHandler(ByVal sender As Object, ByVal e As 分类发票RowChangeEvent)

    Public Delegate Sub dtYPKCRowChangeEventHandler(ByVal sender As Object, ByVal e As dtYPKCRowChangeEvent)

    Public Delegate Sub dtYXQRowChangeEventHandler(ByVal sender As Object, ByVal e As dtYXQRowChangeEvent)

    Public Delegate Sub dtDGYPRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDGYPRowChangeEvent)

    Public Delegate Sub dtRKTJRowChangeEventHandler(ByVal sender As Object, ByVal e As dtRKTJRowChangeEvent)
End Class
