Option Strict Off
Option Explicit On

Partial Public Class LibraryDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 借書人DataTable
        Inherits Global.System.Data.TypedTableBase(Of 借書人Row)
        
        ''' <summary>
        ''' Appends a 借書人 row built from five values. 編號 is not a parameter because the column
        ''' auto-increments, so the table supplies it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add借書人Row(ByVal 姓名 As String, ByVal 性別 As String, ByVal 身分證字號 As String, ByVal 電話 As String, ByVal 住址 As String) As 借書人Row
            ' NewRow yields a 借書人Row because NewRowFromBuilder is overridden below. The row is
            ' detached and already holds the next auto-increment 編號.
            Dim row借書人Row As 借書人Row = CType(Me.NewRow,借書人Row)
            ' The order must match the columns created in InitClass (編號, 姓名, 性別, 身分證字號, 電話, 住址).
            ' Nothing in the 編號 slot tells ItemArray to keep the generated value.
            Dim columnValuesArray() As Object = New Object() {Nothing, 姓名, 性別, 身分證字號, 電話, 住址}
            row借書人Row.ItemArray = columnValuesArray
            ' Rows.Add raises RowChanging and then RowChanged with Action Add, and fails if the
            ' row breaks the unique 編號 constraint. Example: the first call on a fresh table stores
            ' 編號 = -1 (the seed), and the second stores -2.
            Me.Rows.Add(row借書人Row)
            Return row借書人Row
        End Function
        
        ''' <summary>
        ''' Looks up by the primary key set up in InitClass and returns Nothing when no row has that
        ''' 編號. For example, FindBy編號(-1) finds the first row added to a fresh table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy編號(ByVal 編號 As Integer) As 借書人Row
            ' The key is wrapped in a one-element array because the primary key is the single
            ' column 編號.
            Return CType(Me.Rows.Find(New Object() {編號}),借書人Row)
        End Function
        
        ''' <summary>
        ''' Clone copies the schema only, without rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the new table through CreateInstance, so the cast to
            ' 借書人DataTable holds. InitVars then points the column fields at the clone's own
            ' columns, so its typed members do not use this table's columns.
            Dim cln As 借書人DataTable = CType(MyBase.Clone,借書人DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base DataTable operations such as Clone and Copy produce a 借書人DataTable instead
            ' of a plain DataTable.
            Return New 借書人DataTable()
        End Function
        
        ''' <summary>
        ''' Re-reads each column field by name. The DataColumnCollection string indexer returns
        ''' Nothing for a missing name, so these names must stay identical to those used in
        ''' InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column編號 = MyBase.Columns("編號")
            Me.column姓名 = MyBase.Columns("姓名")
            Me.column性別 = MyBase.Columns("性別")
            Me.column身分證字號 = MyBase.Columns("身分證字號")
            Me.column電話 = MyBase.Columns("電話")
            Me.column住址 = MyBase.Columns("住址")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The column order here sets the ItemArray order that Add借書人Row uses.
            ' MappingType.Element makes each column an XML child element when the data set is
            ' written with WriteXml, as the example program does.
            Me.column編號 = New Global.System.Data.DataColumn("編號", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column編號)
            Me.column姓名 = New Global.System.Data.DataColumn("姓名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column姓名)
            Me.column性別 = New Global.System.Data.DataColumn("性別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column性別)
            Me.column身分證字號 = New Global.System.Data.DataColumn("身分證字號", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column身分證字號)
            Me.column電話 = New Global.System.Data.DataColumn("電話", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電話)
            Me.column住址 = New Global.System.Data.DataColumn("住址", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住址)
            ' The True argument makes this unique constraint the table's primary key on 編號, which
            ' FindBy編號 and Rows.Find rely on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column編號}, true))
            Me.column編號.AutoIncrement = true
            ' Seed -1 with step -1 gives locally added rows the keys -1, -2, -3 and so on.
            Me.column編號.AutoIncrementSeed = -1
            Me.column編號.AutoIncrementStep = -1
            ' 編號 may not be null. Auto-increment fills it for every new row, so only an explicit
            ' DBNull assignment would break this rule.
            Me.column編號.AllowDBNull = false
            Me.column編號.Unique = true
        End Sub
        
        ''' <summary>
        ''' Called by NewRow. Returning 借書人Row makes the CType casts in Add借書人Row and in the OnRow
        ''' overrides succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 借書人Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(借書人Row)
        End Function
        
        ''' <summary>
        ''' Runs the base handling first, so the untyped RowChanged event fires before the typed
        ''' 借書人RowChanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' 借書人RowChangedEvent is the backing delegate field Visual Basic generates for the
            ' event. RaiseEvent already skips a Nothing delegate, so this test only saves creating
            ' the event object when nobody listens.
            If (Not (Me.借書人RowChangedEvent) Is Nothing) Then
                RaiseEvent 借書人RowChanged(Me, New 借書人RowChangeEvent(CType(e.Row,借書人Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the change is applied; the typed handler runs after the untyped
            ' RowChanging one.
            MyBase.OnRowChanging(e)
            If (Not (Me.借書人RowChangingEvent) Is Nothing) Then
                RaiseEvent 借書人RowChanging(Me, New 借書人RowChangeEvent(CType(e.Row,借書人Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after the row has been marked deleted, so typed handlers see it in that
            ' state.
            MyBase.OnRowDeleted(e)
            If (Not (Me.借書人RowDeletedEvent) Is Nothing) Then
                RaiseEvent 借書人RowDeleted(Me, New 借書人RowChangeEvent(CType(e.Row,借書人Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before deletion, while the row's current values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.借書人RowDeletingEvent) Is Nothing) Then
                RaiseEvent 借書人RowDeleting(Me, New 借書人RowChangeEvent(CType(e.Row,借書人Row), e.Action))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class 借閱證DataTable
        Inherits Global.System.Data.TypedTableBase(Of 借閱證Row)
        
        ''' <summary>
        ''' Cached references to the six columns. InitClass sets them for a new table and InitVars
        ''' after cloning or deserialization; the ...Column properties return them.
        ''' </summary>
        Private column借書證號碼 As Global.System.Data.DataColumn
        
        Private column借書人 As Global.System.Data.DataColumn
        
        Private column書籍名稱 As Global.System.Data.DataColumn
        
        Private column借書日期 As Global.System.Data.DataColumn
        
        Private column歸還日期 As Global.System.Data.DataColumn
        
        Private column經手人 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' The table name 借閱證 is set before InitClass. BeginInit and EndInit around it defer
            ' initialization work until all columns and the constraint are in place.
            MyBase.New
            Me.TableName = "借閱證"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an existing table without creating any columns. CaseSensitive,
        ''' Locale and Namespace are copied only where they differ from the source's DataSet;
        ''' otherwise they are left to be inherited from the data set this table joins.
        ''' table.DataSet must not be Nothing, since it is dereferenced.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names rather than by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor: the base rebuilds the columns from the serialized data, and
        ''' InitVars then binds the column fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns Nothing when the table came from the Friend constructor and InitVars has not run
        ''' yet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 借書證號碼Column() As Global.System.Data.DataColumn
            Get
                Return Me.column借書證號碼
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 借書人Column() As Global.System.Data.DataColumn
            Get
                Return Me.column借書人
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 書籍名稱Column() As Global.System.Data.DataColumn
            Get
                Return Me.column書籍名稱
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 借書日期Column() As Global.System.Data.DataColumn
            Get
                Return Me.column借書日期
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 歸還日期Column() As Global.System.Data.DataColumn
            Get
                Return Me.column歸還日期
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 經手人Column() As Global.System.Data.DataColumn
            Get
                Return Me.column經手人
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base RowChanging, RowChanged, RowDeleting and RowDeleted
        ''' events, declared with 借閱證RowChangeEventHandler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 借閱證RowChanging As 借閱證RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 借閱證RowChanged As 借閱證RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 借閱證RowDeleting As 借閱證RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 借閱證RowDeleted As 借閱證RowChangeEventHandler
        
        ''' <summary>
        ''' Parents are passed as rows and their keys are copied in. A Nothing parent leaves its
        ''' column null, since 借書人, 書籍名稱 and 經手人 allow nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add借閱證Row(ByVal parent借書人RowBy借書人借書證 As 借書人Row, ByVal parent圖書RowBy圖書借閱證 As 圖書Row, ByVal 借書日期 As Date, ByVal 歸還日期 As Date, ByVal parent管理員RowBy管理員借書證 As 管理員Row) As 借閱證Row
            Dim row借閱證Row As 借閱證Row = CType(Me.NewRow,借閱證Row)
            ' Slots follow the InitClass order: 借書證號碼, 借書人, 書籍名稱, 借書日期, 歸還日期, 經手人. Slot 0 stays
            ' Nothing so the auto-increment key is kept.
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, 借書日期, 歸還日期, Nothing}
            If (Not (parent借書人RowBy借書人借書證) Is Nothing) Then
                ' Item 0 is the parent's first column, which for 借書人Row is 編號. Example: the
                ' example program's borrower has 編號 -1 in a fresh data set, so the loan's 借書人
                ' becomes -1.
                columnValuesArray(1) = parent借書人RowBy借書人借書證(0)
            End If
            If (Not (parent圖書RowBy圖書借閱證) Is Nothing) Then
                ' The book's first column goes into 書籍名稱, which is typed Integer, so that value
                ' must convert to Integer when ItemArray is assigned.
                columnValuesArray(2) = parent圖書RowBy圖書借閱證(0)
            End If
            If (Not (parent管理員RowBy管理員借書證) Is Nothing) Then
                ' The 管理員 row's first column goes into 經手人, the last slot.
                columnValuesArray(5) = parent管理員RowBy管理員借書證(0)
            End If
            row借閱證Row.ItemArray = columnValuesArray
            ' Adding enforces the unique 借書證號碼 constraint. The first loan in a fresh table gets
            ' 借書證號碼 -1.
            Me.Rows.Add(row借閱證Row)
            Return row借閱證Row
        End Function
        
        ''' <summary>
        ''' Returns Nothing when no loan has that number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy借書證號碼(ByVal 借書證號碼 As Integer) As 借閱證Row
            Return CType(Me.Rows.Find(New Object() {借書證號碼}),借閱證Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 借閱證DataTable = CType(MyBase.Clone,借閱證DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 借閱證DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column借書證號碼 = MyBase.Columns("借書證號碼")
            Me.column借書人 = MyBase.Columns("借書人")
            Me.column書籍名稱 = MyBase.Columns("書籍名稱")
            Me.column借書日期 = MyBase.Columns("借書日期")
            Me.column歸還日期 = MyBase.Columns("歸還日期")
            Me.column經手人 = MyBase.Columns("經手人")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' 借書人, 書籍名稱 and 經手人 are Integer columns that hold the parent key values copied by
            ' Add借閱證Row, not text.
            Me.column借書證號碼 = New Global.System.Data.DataColumn("借書證號碼", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借書證號碼)
            Me.column借書人 = New Global.System.Data.DataColumn("借書人", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借書人)
            Me.column書籍名稱 = New Global.System.Data.DataColumn("書籍名稱", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column書籍名稱)
            ' 借書日期 and 歸還日期 are Date columns; nothing here checks that 歸還日期 falls after 借書日期.
            Me.column借書日期 = New Global.System.Data.DataColumn("借書日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借書日期)
            Me.column歸還日期 = New Global.System.Data.DataColumn("歸還日期", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column歸還日期)
            Me.column經手人 = New Global.System.Data.DataColumn("經手人", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column經手人)
            ' The True argument makes 借書證號碼 the primary key used by FindBy借書證號碼.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column借書證號碼}, true))
            Me.column借書證號碼.AutoIncrement = true
            ' Same negative numbering as 借書人.編號: -1 for the first loan added, then -2, -3.
            Me.column借書證號碼.AutoIncrementSeed = -1
            Me.column借書證號碼.AutoIncrementStep = -1
            Me.column借書證號碼.AllowDBNull = false
            Me.column借書證號碼.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes NewRow return 借閱證Row, which the CType in Add借閱證Row depends on.
            Return New 借閱證Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(借閱證Row)
        End Function
    End Class
    
End Class
