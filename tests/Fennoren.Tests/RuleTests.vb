''' <summary>The rules that the printed amounts and dates rest on, through the page.</summary>
Public Class RuleTests

    <Fact>
    Public Sub DifferenceTakesTheOptionPrecisionAndTotalsTheStorePrecision()
        Execute("REPLACE INTO Store (StoreCode, StorePrecision) VALUES (2, 1)")
        Execute("REPLACE INTO Options VALUES (1, 1, 2, '3')")
        AddGrn(201, False, "StoreCode", 2, "NetAmount", 500, "OtherDebits", 7.5, "InvoiceAmount", 480, "OtherCredits", 2.25)
        Dim page As String = Post(GrnFields(201, 2))
        Assert.Contains("<td>Diff Amt</td><td>25.250</td>", page)
        Assert.Contains("<td>VAT 5%</td><td>300.0</td><td>15.0</td><td>315.0</td>", page)
        Assert.Contains("<div>Additional Cost</div><div>30.0</div>", page)
    End Sub

    <Fact>
    Public Sub DatesKeepTheirPartsAndEmptyOnesStayBlank()
        AddGrn(202, False)
        AddGrn(203, False, "InvoiceDate", Nothing, "DueDate", Nothing, "PONumber", "", "OtherCredits", 0, "OtherDebits", 0,
               "DiscountPercentage", 2.5)
        Dim page As String = Post(GrnFields(202))
        Assert.Contains("<td>InvNo/Date</td><td> INV-7 / 01-03-2017</td>", page)
        Assert.Contains("<td>GRN No /  Date</td><td>TS202 / 04-03-2017</td>", page)
        Assert.Contains("<td>Po No / Date</td><td> PO-9  /  20-02-2017</td>", page)
        Assert.Contains("<td>Due Date</td><td> 03-04-2017</td>", page)
        page = Post(GrnFields(203))
        Assert.Contains("<td>InvNo/Date</td><td></td>", page)
        Assert.Contains("<td>Po No / Date</td><td></td>", page)
        Assert.Contains("<td>Due Date</td><td></td>", page)
        Assert.Contains("<td>Credits</td><td></td>", page)
        Assert.Contains("<td>Debits</td><td></td>", page)
        Assert.Contains("<td>Dis%/Amt</td><td>2.50 / 0.00</td>", page)
    End Sub
End Class
