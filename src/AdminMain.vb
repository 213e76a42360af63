' Loads every record under the "Transactionn" Firebase path into a grid, exports the grid to a PDF
' and deletes the selected record. GetDataFromDatabase fetches the JSON and deserializes it into
' InsData objects. FetchDataInDataGrid then writes those objects into grid rows. The delete
' handler reuses the client field created by the most recent load, so a load must run first; the
' form load event does this.
Imports FireSharp.Config
Imports FireSharp.Response
Imports FireSharp.Interfaces
Imports System.IO
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports Newtonsoft.Json
Public Class AdminMain
    Dim Config As FirebaseConfig = New FirebaseConfig With {
        .AuthSecret = "YOUR_FIREBASE_AUTH_SECRET",
        .BasePath = My.Settings.BasePath
    }
    ''' <summary>
    ''' Assigned in GetDataFromDatabase on every load; the delete handler uses it.
    ''' </summary>
    Dim client As IFirebaseClient

    Private Sub AdminMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GetDataFromDatabase()
    End Sub
    'method to fetch data from database to data grid view
    Public Sub FetchDataInDataGrid(records As Dictionary(Of String, InsData))
        ' Clearing first makes each reload replace the rows instead of appending duplicates.
        Guna2DataGridView1.Rows.Clear()
        Guna2DataGridView1.Refresh()
        Try

            For Each item In records
                ' The column order here fixes TID at index 10, which the delete handler reads back
                ' from the selected row.
                Guna2DataGridView1.Rows.Add(item.Value.Sold_By, item.Value.Vehicle_Name, item.Value.Vehicle_Plate_Number, item.Value.Customer_Name, item.Value.Customer_ID, item.Value.Price, item.Value.Payment_Method, item.Value.Commission, item.Value.TimeStamp, item.Value.Phone_No, item.Value.TID)
            Next
        Catch ex As Exception
            ' An empty path comes back as a JSON null, which deserializes to Nothing; the For Each
            ' then throws, and that case is reported as having no records.
            If records Is Nothing Then
                Main.Guna2MessageDialog1.Buttons = Guna.UI2.WinForms.MessageDialogButtons.OK
                Main.Guna2MessageDialog1.Show("There is no Vehicle Record")
            Else
                Main.Guna2MessageDialog1.Buttons = Guna.UI2.WinForms.MessageDialogButtons.OK
                Main.Guna2MessageDialog1.Show(ex.Message)
            End If
        End Try
    End Sub
    Private Sub Guna2GradientButton1_Click(sender As Object, e As EventArgs) Handles Guna2GradientButton1.Click
        ' One PDF column per grid column, so AddCell fills the table row by row: the header cells
        ' make the first row, then each grid row's cells follow in order.
        Dim pdfTable As PdfPTable = New PdfPTable(Guna2DataGridView1.ColumnCount)
        pdfTable.DefaultCell.Padding = 6
        pdfTable.WidthPercentage = 80
        pdfTable.HorizontalAlignment = Element.ALIGN_LEFT
        pdfTable.DefaultCell.BorderWidth = 2
        For Each column As DataGridViewColumn In Guna2DataGridView1.Columns
            Dim cell As PdfPCell = New PdfPCell(New Phrase(column.HeaderText))
            cell.BackgroundColor = New BaseColor(100, 88, 255)
            pdfTable.AddCell(cell)
        Next
        Dim cValue As String = ""
        For Each row As DataGridViewRow In Guna2DataGridView1.Rows
            For Each cellc As DataGridViewCell In row.Cells
                cValue = CStr(cellc.FormattedValue)
                pdfTable.AddCell(cValue)
            Next
        Next
        Dim fdb As FolderBrowserDialog = New FolderBrowserDialog()
        fdb.ShowDialog()
        ' When no folder is chosen, SelectedPath stays empty and no file is written.
        If Not fdb.SelectedPath.Equals(String.Empty) Then
            ' FileMode.Create overwrites any existing "Daily Report.pdf" in that folder.
            Using stream As FileStream = New FileStream(fdb.SelectedPath + "\Daily Report.pdf", FileMode.Create)
                Dim document As Document = New Document(PageSize.A1, 10, 10, 10, 0)
                PdfWriter.GetInstance(document, stream)
                document.Open()
                document.Add(pdfTable)
                ' Closing the document finishes writing the PDF to the stream.
                document.Close()
                stream.Close()
                Main.Guna2MessageDialog1.Buttons = Guna.UI2.WinForms.MessageDialogButtons.OK
                Main.Guna2MessageDialog1.Show("Daily Vehicle Records has been generated successfully")
            End Using
        End If
    End Sub
    Private Sub Guna2GradientButton2_Click(sender As Object, e As EventArgs) Handles Guna2GradientButton2.Click
        GetDataFromDatabase()
    End Sub
    Public Sub GetDataFromDatabase()
        Try
            ' A new client is built on every call and kept in the field for later deletes.
            client = New FireSharp.FirebaseClient(Config)
            Dim response As FirebaseResponse = client.Get("Transactionn")
            Dim data As Dictionary(Of String, InsData) = JsonConvert.DeserializeObject(Of Dictionary(Of String, InsData))(response.Body.ToString())
            FetchDataInDataGrid(data)
        Catch ex As Exception
            Main.Guna2MessageDialog1.Buttons = Guna.UI2.WinForms.MessageDialogButtons.OK
            Main.Guna2MessageDialog1.Show(ex.ToString())
        End Try
    End Sub
    Private Sub Guna2GradientButton3_Click(sender As Object, e As EventArgs) Handles Guna2GradientButton3.Click
        If Guna2DataGridView1.SelectedRows.Count = 0 Then
            Main.Guna2MessageDialog1.Buttons = Guna.UI2.WinForms.MessageDialogButtons.OK
            Main.Guna2MessageDialog1.Show("Select a row to delete.")
            Return
        Else
            Dim dialogResult As MsgBoxResult
            Main.Guna2MessageDialog1.Buttons = Guna.UI2.WinForms.MessageDialogButtons.YesNo
            dialogResult = Main.Guna2MessageDialog1.Show("Are you sure, you want to delete this record?", "Confirm")
            If dialogResult = MsgBoxResult.Yes Then
                ' Cell 10 holds the TID, which is the record's key under "Transactionn". Only the
                ' first selected row is deleted.
                Dim value As Object = Guna2DataGridView1.SelectedRows(0).Cells(10).Value
                Dim res As FirebaseResponse = client.Delete("Transactionn/" + value)
                Main.Guna2MessageDialog1.Buttons = Guna.UI2.WinForms.MessageDialogButtons.OK
                Main.Guna2MessageDialog1.Show("Record deleted successfully")
                ' Reloads the data so the grid no longer shows the deleted record.
                GetDataFromDatabase()
            End If
        End If
    End Sub
End Class
