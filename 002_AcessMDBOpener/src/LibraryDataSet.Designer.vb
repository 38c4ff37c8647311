'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("LibraryDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class LibraryDataSet
    Inherits Global.System.Data.DataSet
    
    Private table2008年4月借閱證 As _2008年4月借閱證DataTable
    
    Private table借書人 As 借書人DataTable
    
    Private table借閱證 As 借閱證DataTable
    
    Private table圖書 As 圖書DataTable
    
    Private table管理員 As 管理員DataTable
    
    Private table閱覽 As 閱覽DataTable
    
    Private table職掌 As 職掌DataTable
    
    Private table類別 As 類別DataTable
    
    Private _table2008_4借閱查詢 As _2008_4借閱查詢DataTable
    
    Private table當月借閱名單 As 當月借閱名單DataTable
    
    Private table圖書查詢 As 圖書查詢DataTable
    
    Private table圖書借閱率的前10名 As 圖書借閱率的前10名DataTable
    
    Private relation借書人借書證 As Global.System.Data.DataRelation
    
    Private relation圖書借閱證 As Global.System.Data.DataRelation
    
    Private relation管理員借書證 As Global.System.Data.DataRelation
    
    Private relation類別圖書 As Global.System.Data.DataRelation
    
    Private relation借書人閱覽 As Global.System.Data.DataRelation
    
    Private relation管理員職掌 As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("2008年4月借閱證")) Is Nothing) Then
                MyBase.Tables.Add(New _2008年4月借閱證DataTable(ds.Tables("2008年4月借閱證")))
            End If
            If (Not (ds.Tables("借書人")) Is Nothing) Then
                MyBase.Tables.Add(New 借書人DataTable(ds.Tables("借書人")))
            End If
            If (Not (ds.Tables("借閱證")) Is Nothing) Then
                MyBase.Tables.Add(New 借閱證DataTable(ds.Tables("借閱證")))
            End If
            If (Not (ds.Tables("圖書")) Is Nothing) Then
                MyBase.Tables.Add(New 圖書DataTable(ds.Tables("圖書")))
            End If
            If (Not (ds.Tables("管理員")) Is Nothing) Then
                MyBase.Tables.Add(New 管理員DataTable(ds.Tables("管理員")))
            End If
            If (Not (ds.Tables("閱覽")) Is Nothing) Then
                MyBase.Tables.Add(New 閱覽DataTable(ds.Tables("閱覽")))
            End If
            If (Not (ds.Tables("職掌")) Is Nothing) Then
                MyBase.Tables.Add(New 職掌DataTable(ds.Tables("職掌")))
            End If
            If (Not (ds.Tables("類別")) Is Nothing) Then
                MyBase.Tables.Add(New 類別DataTable(ds.Tables("類別")))
            End If
            If (Not (ds.Tables("2008/4借閱查詢")) Is Nothing) Then
                MyBase.Tables.Add(New _2008_4借閱查詢DataTable(ds.Tables("2008/4借閱查詢")))
            End If
            If (Not (ds.Tables("當月借閱名單")) Is Nothing) Then
                MyBase.Tables.Add(New 當月借閱名單DataTable(ds.Tables("當月借閱名單")))
            End If
            If (Not (ds.Tables("圖書查詢")) Is Nothing) Then
                MyBase.Tables.Add(New 圖書查詢DataTable(ds.Tables("圖書查詢")))
            End If
            If (Not (ds.Tables("圖書借閱率的前10名")) Is Nothing) Then
                MyBase.Tables.Add(New 圖書借閱率的前10名DataTable(ds.Tables("圖書借閱率的前10名")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _2008年4月借閱證() As _2008年4月借閱證DataTable
        Get
            Return Me.table2008年4月借閱證
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 借書人() As 借書人DataTable
        Get
            Return Me.table借書人
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 借閱證() As 借閱證DataTable
        Get
            Return Me.table借閱證
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 圖書() As 圖書DataTable
        Get
            Return Me.table圖書
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 管理員() As 管理員DataTable
        Get
            Return Me.table管理員
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 閱覽() As 閱覽DataTable
        Get
            Return Me.table閱覽
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 職掌() As 職掌DataTable
        Get
            Return Me.table職掌
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 類別() As 類別DataTable
        Get
            Return Me.table類別
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _2008_4借閱查詢() As _2008_4借閱查詢DataTable
        Get
            Return Me._table2008_4借閱查詢
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 當月借閱名單() As 當月借閱名單DataTable
        Get
            Return Me.table當月借閱名單
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 圖書查詢() As 圖書查詢DataTable
        Get
            Return Me.table圖書查詢
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 圖書借閱率的前10名() As 圖書借閱率的前10名DataTable
        Get
            Return Me.table圖書借閱率的前10名
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As LibraryDataSet = CType(MyBase.Clone,LibraryDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("2008年4月借閱證")) Is Nothing) Then
                MyBase.Tables.Add(New _2008年4月借閱證DataTable(ds.Tables("2008年4月借閱證")))
            End If
            If (Not (ds.Tables("借書人")) Is Nothing) Then
                MyBase.Tables.Add(New 借書人DataTable(ds.Tables("借書人")))
            End If
            If (Not (ds.Tables("借閱證")) Is Nothing) Then
                MyBase.Tables.Add(New 借閱證DataTable(ds.Tables("借閱證")))
            End If
            If (Not (ds.Tables("圖書")) Is Nothing) Then
                MyBase.Tables.Add(New 圖書DataTable(ds.Tables("圖書")))
            End If
            If (Not (ds.Tables("管理員")) Is Nothing) Then
                MyBase.Tables.Add(New 管理員DataTable(ds.Tables("管理員")))
            End If
            If (Not (ds.Tables("閱覽")) Is Nothing) Then
                MyBase.Tables.Add(New 閱覽DataTable(ds.Tables("閱覽")))
            End If
            If (Not (ds.Tables("職掌")) Is Nothing) Then
                MyBase.Tables.Add(New 職掌DataTable(ds.Tables("職掌")))
            End If
            If (Not (ds.Tables("類別")) Is Nothing) Then
                MyBase.Tables.Add(New 類別DataTable(ds.Tables("類別")))
            End If
            If (Not (ds.Tables("2008/4借閱查詢")) Is Nothing) Then
                MyBase.Tables.Add(New _2008_4借閱查詢DataTable(ds.Tables("2008/4借閱查詢")))
            End If
            If (Not (ds.Tables("當月借閱名單")) Is Nothing) Then
                MyBase.Tables.Add(New 當月借閱名單DataTable(ds.Tables("當月借閱名單")))
            End If
            If (Not (ds.Tables("圖書查詢")) Is Nothing) Then
                MyBase.Tables.Add(New 圖書查詢DataTable(ds.Tables("圖書查詢")))
            End If
            If (Not (ds.Tables("圖書借閱率的前10名")) Is Nothing) Then
                MyBase.Tables.Add(New 圖書借閱率的前10名DataTable(ds.Tables("圖書借閱率的前10名")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.table2008年4月借閱證 = CType(MyBase.Tables("2008年4月借閱證"),_2008年4月借閱證DataTable)
        If (initTable = true) Then
            If (Not (Me.table2008年4月借閱證) Is Nothing) Then
                Me.table2008年4月借閱證.InitVars
            End If
        End If
        Me.table借書人 = CType(MyBase.Tables("借書人"),借書人DataTable)
        If (initTable = true) Then
            If (Not (Me.table借書人) Is Nothing) Then
                Me.table借書人.InitVars
            End If
        End If
        Me.table借閱證 = CType(MyBase.Tables("借閱證"),借閱證DataTable)
        If (initTable = true) Then
            If (Not (Me.table借閱證) Is Nothing) Then
                Me.table借閱證.InitVars
            End If
        End If
        Me.table圖書 = CType(MyBase.Tables("圖書"),圖書DataTable)
        If (initTable = true) Then
            If (Not (Me.table圖書) Is Nothing) Then
                Me.table圖書.InitVars
            End If
        End If
        Me.table管理員 = CType(MyBase.Tables("管理員"),管理員DataTable)
        If (initTable = true) Then
            If (Not (Me.table管理員) Is Nothing) Then
                Me.table管理員.InitVars
            End If
        End If
        Me.table閱覽 = CType(MyBase.Tables("閱覽"),閱覽DataTable)
        If (initTable = true) Then
            If (Not (Me.table閱覽) Is Nothing) Then
                Me.table閱覽.InitVars
            End If
        End If
        Me.table職掌 = CType(MyBase.Tables("職掌"),職掌DataTable)
        If (initTable = true) Then
            If (Not (Me.table職掌) Is Nothing) Then
                Me.table職掌.InitVars
            End If
        End If
        Me.table類別 = CType(MyBase.Tables("類別"),類別DataTable)
        If (initTable = true) Then
            If (Not (Me.table類別) Is Nothing) Then
                Me.table類別.InitVars
            End If
        End If
        Me._table2008_4借閱查詢 = CType(MyBase.Tables("2008/4借閱查詢"),_2008_4借閱查詢DataTable)
        If (initTable = true) Then
            If (Not (Me._table2008_4借閱查詢) Is Nothing) Then
                Me._table2008_4借閱查詢.InitVars
            End If
        End If
        Me.table當月借閱名單 = CType(MyBase.Tables("當月借閱名單"),當月借閱名單DataTable)
        If (initTable = true) Then
            If (Not (Me.table當月借閱名單) Is Nothing) Then
                Me.table當月借閱名單.InitVars
            End If
        End If
        Me.table圖書查詢 = CType(MyBase.Tables("圖書查詢"),圖書查詢DataTable)
        If (initTable = true) Then
            If (Not (Me.table圖書查詢) Is Nothing) Then
                Me.table圖書查詢.InitVars
            End If
        End If
        Me.table圖書借閱率的前10名 = CType(MyBase.Tables("圖書借閱率的前10名"),圖書借閱率的前10名DataTable)
        If (initTable = true) Then
            If (Not (Me.table圖書借閱率的前10名) Is Nothing) Then
                Me.table圖書借閱率的前10名.InitVars
            End If
        End If
        Me.relation借書人借書證 = Me.Relations("借書人借書證")
        Me.relation圖書借閱證 = Me.Relations("圖書借閱證")
        Me.relation管理員借書證 = Me.Relations("管理員借書證")
        Me.relation類別圖書 = Me.Relations("類別圖書")
        Me.relation借書人閱覽 = Me.Relations("借書人閱覽")
        Me.relation管理員職掌 = Me.Relations("管理員職掌")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "LibraryDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/LibraryDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.table2008年4月借閱證 = New _2008年4月借閱證DataTable()
        MyBase.Tables.Add(Me.table2008年4月借閱證)
        Me.table借書人 = New 借書人DataTable()
        MyBase.Tables.Add(Me.table借書人)
        Me.table借閱證 = New 借閱證DataTable()
        MyBase.Tables.Add(Me.table借閱證)
        Me.table圖書 = New 圖書DataTable()
        MyBase.Tables.Add(Me.table圖書)
        Me.table管理員 = New 管理員DataTable()
        MyBase.Tables.Add(Me.table管理員)
        Me.table閱覽 = New 閱覽DataTable()
        MyBase.Tables.Add(Me.table閱覽)
        Me.table職掌 = New 職掌DataTable()
        MyBase.Tables.Add(Me.table職掌)
        Me.table類別 = New 類別DataTable()
        MyBase.Tables.Add(Me.table類別)
        Me._table2008_4借閱查詢 = New _2008_4借閱查詢DataTable()
        MyBase.Tables.Add(Me._table2008_4借閱查詢)
        Me.table當月借閱名單 = New 當月借閱名單DataTable()
        MyBase.Tables.Add(Me.table當月借閱名單)
        Me.table圖書查詢 = New 圖書查詢DataTable()
        MyBase.Tables.Add(Me.table圖書查詢)
        Me.table圖書借閱率的前10名 = New 圖書借閱率的前10名DataTable()
        MyBase.Tables.Add(Me.table圖書借閱率的前10名)
        Me.relation借書人借書證 = New Global.System.Data.DataRelation("借書人借書證", New Global.System.Data.DataColumn() {Me.table借書人.編號Column}, New Global.System.Data.DataColumn() {Me.table借閱證.借書人Column}, false)
        Me.Relations.Add(Me.relation借書人借書證)
        Me.relation圖書借閱證 = New Global.System.Data.DataRelation("圖書借閱證", New Global.System.Data.DataColumn() {Me.table圖書.書籍編號Column}, New Global.System.Data.DataColumn() {Me.table借閱證.書籍名稱Column}, false)
        Me.Relations.Add(Me.relation圖書借閱證)
        Me.relation管理員借書證 = New Global.System.Data.DataRelation("管理員借書證", New Global.System.Data.DataColumn() {Me.table管理員.員工代碼Column}, New Global.System.Data.DataColumn() {Me.table借閱證.經手人Column}, false)
        Me.Relations.Add(Me.relation管理員借書證)
        Me.relation類別圖書 = New Global.System.Data.DataRelation("類別圖書", New Global.System.Data.DataColumn() {Me.table類別.類別碼Column}, New Global.System.Data.DataColumn() {Me.table圖書.類別Column}, false)
        Me.Relations.Add(Me.relation類別圖書)
        Me.relation借書人閱覽 = New Global.System.Data.DataRelation("借書人閱覽", New Global.System.Data.DataColumn() {Me.table借書人.編號Column}, New Global.System.Data.DataColumn() {Me.table閱覽.領證號碼Column}, false)
        Me.Relations.Add(Me.relation借書人閱覽)
        Me.relation管理員職掌 = New Global.System.Data.DataRelation("管理員職掌", New Global.System.Data.DataColumn() {Me.table管理員.員工代碼Column}, New Global.System.Data.DataColumn() {Me.table職掌.代碼Column}, false)
        Me.Relations.Add(Me.relation管理員職掌)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_2008年4月借閱證() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize借書人() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize借閱證() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize圖書() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize管理員() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize閱覽() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize職掌() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize類別() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_2008_4借閱查詢() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize當月借閱名單() As Boolean
        Return false
    End Function
    
End Class
