Imports Newtonsoft.Json.Linq
Imports App = Premium_Deluxe_Motorsport_2._0.My.MyProject

Public Class RecordsTests
    Private Function GridRow(tid As Integer) As DataGridViewRow
        ' Matches the Transaction_ID cell as text. SingleOrDefault gives Nothing when no row
        ' matches and throws if two do.
        Return App.Forms.AdminMain.Guna2DataGridView1.Rows.Cast(Of DataGridViewRow).SingleOrDefault(Function(r) CStr(r.Cells("Transaction_ID").Value) = tid.ToString())
    End Function

    ''' <summary>The PDF's content streams, inflated (each is zlib: a 2-byte header, then deflate).</summary>
    Private Function PageText(pdf As Byte()) As String
        ' Latin-1 maps each byte to one character and back, so the compressed stream bytes survive
        ' the trip through a string and the regex.
        Dim latin1 = Text.Encoding.GetEncoding(28591), raw = latin1.GetString(pdf), pages As New Text.StringBuilder
        ' Singleline lets the dot cross line breaks, and the lazy match stops each stream at its
        ' first endstream.
        For Each part In Text.RegularExpressions.Regex.Matches(raw, "stream\r?\n(.*?)endstream", Text.RegularExpressions.RegexOptions.Singleline).Cast(Of Text.RegularExpressions.Match)
            Dim bytes = latin1.GetBytes(part.Groups(1).Value)
            ' DeflateStream reads raw deflate, so the 2-byte zlib header is skipped; the trailing
            ' checksum is simply left unread.
            Using inflated As New IO.Compression.DeflateStream(New IO.MemoryStream(bytes, 2, bytes.Length - 2), IO.Compression.CompressionMode.Decompress),
                  reader As New IO.StreamReader(inflated, latin1)
                pages.Append(reader.ReadToEnd())
            End Using
        Next
        Return pages.ToString()
    End Function

    <Fact>
    Public Sub RecordsListEverySaleAndSaveRecordReloads()
        PutSale(901, "Bob Green")
        OpenLogin()
        LogIn("manager", "admin123")
        ' Counted after the login loaded the grid and before sale 902 is written, so the grid
        ' should hold exactly this many rows.
        Dim saved = Db("Transactionn").Count()
        PutSale(902, "Carol White")
        Run(Sub()
                Assert.Equal(saved, App.Forms.AdminMain.Guna2DataGridView1.Rows.Count)
                Assert.Equal({"jsmith", "A4 Audi ", "XY12ZZZ", "Bob Green", "C-901", "42000", "Cash", "4200", "12/1/2026 10:00:00", "555-0100", "901"},
                             GridRow(901).Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)))
                ' Sale 902 was written after the grid loaded, so it is absent until
                ' Guna2GradientButton2 reloads the records.
                Assert.Null(GridRow(902))
                App.Forms.AdminMain.Guna2GradientButton2.PerformClick()
                Assert.Equal("Carol White", GridRow(902).Cells("Customer_Name").Value)
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedSaleAndNeedsASelection()
        PutSale(903, "Dan Black")
        OpenLogin()
        LogIn("manager", "admin123")
        Run(Sub()
                Dim grid = App.Forms.AdminMain.Guna2DataGridView1
                ' The first press, with nothing selected, gives "Select a row to delete."; the
                ' second, with row 903 selected, confirms and deletes.
                grid.ClearSelection()
                App.Forms.AdminMain.Guna2GradientButton3.PerformClick()
                GridRow(903).Selected = True
                App.Forms.AdminMain.Guna2GradientButton3.PerformClick()
                Assert.Null(GridRow(903))
            End Sub)
        Assert.Equal({"Select a row to delete.", "Are you sure, you want to delete this record?", "Record deleted successfully"}, TakeShown())
        ' The database answers null for a path it no longer holds, so a deleted sale reads back as
        ' a Null token.
        Assert.Equal(JTokenType.Null, Db("Transactionn/903").Type)
    End Sub

    <Fact>
    Public Sub GenerateReportWritesTheGridToThePickedFolder()
        PutSale(904, "Eve Grey")
        OpenLogin()
        LogIn("manager", "admin123")
        ' A fresh, uniquely named temp folder keeps this report apart from any earlier run. Folder
        ' is cleared again in the Finally block.
        Folder = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())
        IO.Directory.CreateDirectory(Folder)
        Try
            Run(Sub() App.Forms.AdminMain.Guna2GradientButton1.PerformClick())
            Assert.Equal({"Daily Vehicle Records has been generated successfully"}, TakeShown())
            Dim pdf = IO.File.ReadAllBytes(IO.Path.Combine(Folder, "Daily Report.pdf"))
            Assert.Equal("%PDF", Text.Encoding.ASCII.GetString(pdf, 0, 4))
            ' PDF content streams write text operands as literal strings in parentheses, so "(Eve
            ' Grey)" shows the customer's name was drawn on a page.
            Assert.Contains("(Eve Grey)", PageText(pdf))
        Finally
            IO.Directory.Delete(Folder, True)
            Folder = Nothing
        End Try
    End Sub
End Class
