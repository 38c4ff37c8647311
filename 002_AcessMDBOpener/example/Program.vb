' Example for the LibraryDataSet library: fills its tables through the typed rows, writes them to
' XML with their schema, reads that back into a new LibraryDataSet and prints each loan with its
' borrower, book and handler.
Imports System.Data
Imports System.IO
Imports AcessMDBOpener

Module Program
    Sub Main()
        Dim library As New LibraryDataSet()
        Dim novels = library.類別.Add類別Row("Novels")
        Dim book = library.圖書.Add圖書Row("Journey to the West", "Classics Press", "Wu Cheng'en", 320, 2, novels)
        Dim handler = library.管理員.Add管理員Row("Lin Mei", #5/1/1980#, False, "02-2345-6789", "Taipei")
        Dim borrower = library.借書人.Add借書人Row("Chen Wei", "M", "A123456789", "06-234-5678", "Tainan")
        library.借閱證.Add借閱證Row(borrower, book, #4/1/2008#, #4/15/2008#, handler)

        Dim xml As New StringWriter()
        library.WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim copy As New LibraryDataSet()
        copy.ReadXml(New StringReader(xml.ToString()))

        For Each loan In copy.借閱證
            Console.WriteLine("Loan {0}: {1} borrowed ""{2}"" on {3:yyyy-MM-dd}, due back {4:yyyy-MM-dd}, handled by {5}.",
                              loan.借書證號碼, loan.借書人Row.姓名, loan.GetParentRow("圖書借閱證")("書名"),
                              loan.借書日期, loan.歸還日期, loan.GetParentRow("管理員借書證")("姓名"))
        Next
    End Sub
End Module
