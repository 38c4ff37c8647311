Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports Xunit
Imports AcessMDBOpener

''' <summary>
''' The rows are built again for each test: the loan takes the borrower, book and handler rows as
''' its parents, and the book takes the category.
''' </summary>
Public Class LibraryDataSetTests

    Private ReadOnly library As New LibraryDataSet()
    Private ReadOnly category As LibraryDataSet.類別Row = library.類別.Add類別Row("Novels")
    Private ReadOnly book As LibraryDataSet.圖書Row = library.圖書.Add圖書Row("Journey to the West", "Classics Press", "Wu Cheng'en", 320, 2, category)
    Private ReadOnly handler As LibraryDataSet.管理員Row = library.管理員.Add管理員Row("Lin Mei", #5/1/1980#, False, "02-2345-6789", "Taipei")
    Private ReadOnly borrower As LibraryDataSet.借書人Row = library.借書人.Add借書人Row("Chen Wei", "M", "A123456789", "06-234-5678", "Tainan")
    Private ReadOnly loan As LibraryDataSet.借閱證Row = library.借閱證.Add借閱證Row(borrower, book, #4/1/2008#, #4/15/2008#, handler)

    <Fact>
    Public Sub FillsThroughTheTypedRowsAndFindsEachByItsKey()
        ' Each FindBy method must give back the very row object added, not an equal copy.
        Assert.Same(category, library.類別.FindBy類別碼(CInt(category("類別碼"))))
        Assert.Same(book, library.圖書.FindBy書籍編號(CInt(book("書籍編號"))))
        Assert.Same(handler, library.管理員.FindBy員工代碼(CInt(handler("員工代碼"))))
        Assert.Same(borrower, library.借書人.FindBy編號(borrower.編號))
        Assert.Same(loan, library.借閱證.FindBy借書證號碼(loan.借書證號碼))
        ' A borrower has one reading card, keyed by the borrower's number.
        library.閱覽.Add閱覽Row(borrower, #4/1/2008#)
        ' The second row differs only in its date, so the ConstraintException comes from the key.
        Assert.Throws(Of ConstraintException)(Sub() library.閱覽.Add閱覽Row(borrower, #4/2/2008#))
    End Sub

    <Fact>
    Public Sub FollowsTheRelationsBothWays()
        Assert.Same(borrower, loan.借書人Row)
        ' These parents are reached by the relation names, for relations that have no typed
        ' accessor used here.
        Assert.Same(book, loan.GetParentRow("圖書借閱證"))
        Assert.Same(handler, loan.GetParentRow("管理員借書證"))
        Assert.Same(category, book.GetParentRow("類別圖書"))
        ' The child lookup gives an array holding only the loan.
        Assert.Equal({loan}, borrower.Get借閱證Rows())
    End Sub

    <Fact>
    Public Sub RaisesRowChangeEventsWithTheRowAndItsAction()
        Dim seen As New List(Of String)
        Dim changed As LibraryDataSet.借閱證Row = Nothing
        ' Each event records its phase and action in order, so the final list shows that Changing
        ' comes before Changed for both the add and the edit.
        AddHandler library.借閱證.借閱證RowChanging, Sub(sender, e) seen.Add("changing " & e.Action.ToString())
        AddHandler library.借閱證.借閱證RowChanged,
            Sub(sender, e)
                seen.Add("changed " & e.Action.ToString())
                changed = e.Row
            End Sub
        Dim another = library.借閱證.Add借閱證Row(borrower, book, #5/1/2008#, #5/15/2008#, handler)
        Assert.Same(another, changed)
        ' Setting a column on a row already in its table raises Change events at once, as no edit
        ' is pending.
        loan.歸還日期 = #4/30/2008#
        Assert.Same(loan, changed)
        Assert.Equal({"changing Add", "changed Add", "changing Change", "changed Change"}, seen)
    End Sub

    <Fact>
    Public Sub WritesAndReadsBackClonesAndSerializes()
        Dim xml As New StringWriter()
        ' WriteSchema puts the schema in the XML along with the rows, and reading back must
        ' rebuild the keys and the borrower relation.
        library.WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim read As New LibraryDataSet()
        read.ReadXml(New StringReader(xml.ToString()))
        Assert.Equal("Chen Wei", read.借閱證.FindBy借書證號碼(loan.借書證號碼).借書人Row.姓名)

        ' Clone copies the structure without the rows, so the tables and relations match in number
        ' while the loans are empty.
        Dim copy = Assert.IsType(Of LibraryDataSet)(library.Clone())
        Assert.Empty(copy.借閱證)
        Assert.Equal(library.Tables.Count, copy.Tables.Count)
        Assert.Equal(library.Relations.Count, copy.Relations.Count)

        Dim stream As New MemoryStream()
        Dim formatter As New BinaryFormatter()
        formatter.Serialize(stream, library)
        ' Rewound so that Deserialize reads from the start of what was just written.
        stream.Position = 0
        Dim deserialized = Assert.IsType(Of LibraryDataSet)(formatter.Deserialize(stream))
        ' The deserialized set must keep its typed class, its key lookup and its relation to the
        ' borrower.
        Assert.Equal("Chen Wei", deserialized.借閱證.FindBy借書證號碼(loan.借書證號碼).借書人Row.姓名)
    End Sub
End Class
