Imports App = Premium_Deluxe_Motorsport_2._0.My.MyProject

Public Class SalesTests
    ''' <summary>Types into the box beside the label that reads labelText, as a user fills the form.</summary>
    Private Sub Fill(labelText As String, value As String)
        Dim panel = App.Forms.Main.Guna2ShadowPanel1
        ' Single throws unless exactly one control carries that exact text, so a label that is
        ' renamed or duplicated fails here first.
        Dim label = panel.Controls.Cast(Of Control).Single(Function(c) c.Text = labelText)
        ' Takes the text box whose top edge is nearest the label's. On a tie, the one earliest in
        ' the panel's control order wins.
        Dim box = panel.Controls.OfType(Of Guna.UI2.WinForms.Guna2TextBox).OrderBy(Function(b) Math.Abs(b.Top - label.Top)).First()
        box.Text = value
    End Sub

    Private Sub FillSale()
        Dim main = App.Forms.Main
        ' The manufacturer is set before the model because the model list is filled from the
        ' chosen manufacturer.
        main.Guna2ComboBox1.SelectedItem = "BMW"
        main.Guna2ComboBox2.SelectedItem = "M3"
        Fill("Name :", "Alice Brown")
        Fill("Customer ID :", "C-1001")
        Fill("Phone Number :", "555-0101")
        Fill("Vehicle Plate :", "AB12CDE")
        ' RadioButton1 is the payment choice these tests store as "Cash"; RadioButton2 gives
        ' "Finance".
        main.Guna2RadioButton1.Checked = True
    End Sub

    <Fact>
    Public Sub ManufacturersThenModelsThenPricesAndCommissions()
        OpenLogin()
        LogIn("jsmith", "sales123")
        Run(Sub()
                Dim main = App.Forms.Main
                Assert.Equal({"Audi", "BMW", "Toyota"}, main.Guna2ComboBox1.Items.Cast(Of String))
                main.Guna2ComboBox1.SelectedItem = "Toyota"
                ' Picking Toyota before BMW checks that the model list is replaced, not added to:
                ' only BMW's two models remain.
                main.Guna2ComboBox1.SelectedItem = "BMW"
                Assert.Equal({"M3", "X5"}, main.Guna2ComboBox2.Items.Cast(Of String))
                main.Guna2ComboBox2.SelectedItem = "X5"
                ' For X5 the boxes hold 68000, 74800, 3400 and 6800. 3400 and 6800 are 0.05 and
                ' 0.1 of 68000, the factor and commission asserted at login.
                Assert.Equal({"68000", "74800", "3400", "6800"},
                             {main.Guna2TextBox4.Text, main.Guna2TextBox8.Text, main.Guna2TextBox3.Text, main.Guna2TextBox6.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub PrintAndSaveStoresTheSaleAndPostsItsSummary()
        OpenLogin()
        LogIn("jsmith", "sales123")
        ' The last transaction id before these saves. Each successful save raises it by one, so
        ' two sales end at last + 2 and are stored under last + 1 and last + 2.
        Dim last = CInt(Db("Inc")("Transaction_ID"))
        Dim whenSaved As New List(Of Boolean)
        Dim loginForm = [Get](Function() App.Forms.Login)
        Dim main = [Get](Function() App.Forms.Main)
        ' "GMT Standard Time" is the Windows id of UK time, which is used to bound each sale's
        ' stamp.
        Dim uk = TimeZoneInfo.FindSystemTimeZoneById("GMT Standard Time"), times As New List(Of Date)
        Threading.Thread.Sleep(2000) ' so a time kept from when the screen opened is out of range
        ' Records, at the moment "Success" appears, whether the control box is enabled and the
        ' progress indicator visible. The expected pairs at 801 show close disabled and the
        ' indicator showing mid-save.
        WhenShown = Sub(text)
                        If text = "Success" Then whenSaved.AddRange({loginForm.Guna2ControlBox1.Enabled, main.Guna2WinProgressIndicator1.Visible})
                    End Sub
        Try
            For Each pay In {"Cash", "Finance"}
                ' The bound starts a second early so that a stamp kept in whole seconds still
                ' lands in range. Such a stamp can fall up to a second below the click time.
                times.Add(TimeZoneInfo.ConvertTimeFromUtc(Date.UtcNow, uk).AddSeconds(-1))
                Run(Sub()
                        FillSale()
                        main.Guna2RadioButton2.Checked = pay = "Finance"
                        main.Guna2GradientButton1.PerformClick()
                    End Sub)
                ' The save finishes after the click returns. It is done once the control box is
                ' enabled again and the indicator is hidden.
                WaitFor(Function() loginForm.Guna2ControlBox1.Enabled AndAlso Not main.Guna2WinProgressIndicator1.Visible)
                times.Add(TimeZoneInfo.ConvertTimeFromUtc(Date.UtcNow, uk))
                Assert.Equal({"Do you want to print?", "Success", "뽃"}, TakeShown().OrderBy(Function(t) t, StringComparer.Ordinal))
            Next
        Finally
            WhenShown = Nothing
        End Try
        Assert.Equal({False, True, False, True}, whenSaved)
        Assert.Equal(last + 2, CInt(Db("Inc")("Transaction_ID")))
        Dim sale = Db("Transactionn/" & (last + 1))
        ' The vehicle name is the model, then the make, with a trailing space. The commission,
        ' 7600, is 0.1 of the 76000 cash price.
        Assert.Equal({"Alice Brown", "C-1001", "555-0101", "AB12CDE", "M3 BMW ", "76000", "Cash", "7600", "jsmith", CStr(last + 1)},
                     {"Customer_Name", "Customer_ID", "Phone_No", "Vehicle_Plate_Number", "Vehicle_Name", "Price", "Payment_Method", "Commission", "Sold_By", "TID"}.Select(Function(f) CStr(sale(f))))
        Dim second = Db("Transactionn/" & (last + 2))
        ' The finance sale stores 83600, which is 76000 plus the 7600 commission.
        Assert.Equal({"83600", "Finance"}, {CStr(second("Price")), CStr(second("Payment_Method"))})
        ' Each sale is stamped with UK time, taken while it was saved.
        Assert.InRange(CDate(CStr(sale("TimeStamp"))), times(0), times(1))
        Assert.InRange(CDate(CStr(second("TimeStamp"))), times(2), times(3))
        ' The server prints each posted field as "webhook name: value". Its output is read from
        ' the file named by WEBHOOK_LOG, and the field name here is a.d.뻫's value.
        Dim posted = IO.File.ReadAllText(Environment.GetEnvironmentVariable("WEBHOOK_LOG"))
        Assert.Contains("webhook 뻫: Customer_Name >>  Alice Brown" & vbNewLine & "Customer_ID >>  C-1001" & vbNewLine & "Phone_N0 >>  555-0101", posted)
        ' The second post carries the finance price and the commission of the same sale.
        Assert.Contains("Price >>  Finance: 83600" & vbNewLine & "Commission >>  7600" & vbNewLine & "Number Plate >> AB12CDE" & vbNewLine & "Discord_ID >>  112233445566778899", posted)
    End Sub

    <Fact>
    Public Sub ChecksBeforeSavingAndAFailedPost()
        OpenLogin()
        LogIn("jsmith", "sales123")
        Dim last = CInt(Db("Inc")("Transaction_ID"))
        Run(Sub()
                Dim main = App.Forms.Main
                FillSale()
                ' An emptied Guna2TextBox7 gives the empty-field message. With RadioButton1 then
                ' unticked and no payment chosen, the second press gives the payment message.
                main.Guna2TextBox7.Text = ""
                main.Guna2GradientButton1.PerformClick()
                FillSale()
                main.Guna2RadioButton1.Checked = False
                main.Guna2GradientButton1.PerformClick()
            End Sub)
        Assert.Equal({"Quick check before you continue, Field can not be empty", "Please select the way the car is being bought"}, TakeShown())
        ' An unchanged counter shows neither refused press saved a sale.
        Assert.Equal(last, CInt(Db("Inc")("Transaction_ID")))
        Run(Sub()
                FillSale()
                ' Pointing Webhk at another address makes the post fail, so the message from a.d.뼖
                ' is shown once the save completes.
                App.Forms.Login.Webhk = "http://127.0.0.1:9/webhook"
                App.Forms.Main.Guna2GradientButton1.PerformClick()
            End Sub)
        WaitFor(Function() App.Forms.Login.Guna2ControlBox1.Enabled)
        Assert.Contains("뼖", TakeShown())
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheForm()
        OpenLogin()
        LogIn("jsmith", "sales123")
        Run(Sub()
                Dim main = App.Forms.Main
                FillSale()
                main.Guna2GradientButton2.PerformClick()
                ' Every text box but Guna2TextBox6 must be emptied, and the manufacturer returns
                ' to the first entry with no models listed.
                Assert.All(main.Guna2ShadowPanel1.Controls.OfType(Of Guna.UI2.WinForms.Guna2TextBox).Where(Function(b) b IsNot main.Guna2TextBox6),
                           Sub(b) Assert.Equal("", b.Text))
                Assert.Equal("Audi", main.Guna2ComboBox1.Text)
                Assert.Empty(main.Guna2ComboBox2.Items)
                Assert.False(main.Guna2RadioButton1.Checked Or main.Guna2RadioButton2.Checked)
            End Sub)
    End Sub
End Class
