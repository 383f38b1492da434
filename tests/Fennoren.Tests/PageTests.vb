''' <summary>The page's jobs, each through a request to the page as a user sends it.</summary>
Public Class PageTests

    Private Shared Sub AssertGrnPrinted(ByVal page As String)
        Assert.Contains("<div>GRN</div>", page)
        Assert.Contains("<div>Fennoren Stores</div>", page)
        Assert.Contains("12 Market Road<br/>,Gandhi Nagar<br/>chennai-600020<br/>Phone : 044 2441 1234", page)
        Assert.Contains("<div>Green Valley Traders</div>", page)
        Assert.Contains("4 Mill Street,<br/>Tiruppur,<br/>Supp Code  S001", page)
        ' Invoice and GRN amounts, their difference 1000 + 50 - 1020 - 10, credits and debits.
        Assert.Contains("<td>Inv Amt(INR)</td><td>1020.00</td>", page)
        Assert.Contains("<td>GRN Amt(INR)</td><td>1000.00</td>", page)
        Assert.Contains("<td>Diff Amt</td><td>20.00</td>", page)
        Assert.Contains("<td>Credits</td><td>10.00</td>", page)
        Assert.Contains("<td>Debits</td><td>50.00</td>", page)
        Assert.Contains("<td>P1</td><td>Tea</td>", page)
        Assert.Contains("<td>P2</td><td>Salt</td>", page)
        Assert.Contains("<td>P3</td><td>Sugar</td>", page)
        ' One tax row for each group, in first-seen order: VAT 5% sums lines 1 and 3.
        Assert.Matches("<td>VAT 5%</td><td>300.00</td><td>15.00</td><td>315.00</td>.*<td>VAT 12%</td><td>200.00</td><td>24.00</td><td>224.00</td>", page)
        ' The additional costs are found by the GRN's date, 25 + 5.
        Assert.Contains("<div>Additional Cost(INR)</div><div>30.00</div>", page)
    End Sub

    <Fact>
    Public Sub FormPostPrintsThatGrn()
        AddGrn(101, False)
        AssertGrnPrinted(Post(GrnFields(101)))
    End Sub

    <Fact>
    Public Sub QueryStringPrintsThatGrn()
        AddGrn(102, False)
        AssertGrnPrinted(GetPage(GrnFields(102)))
    End Sub

    <Fact>
    Public Sub TempGrnPrintsFromTheTemporaryTables()
        AddGrn(103, True)
        AssertGrnPrinted(Post(GrnFields(103) & "&isTempGRN=True"))
    End Sub

    <Theory>
    <InlineData(104, 19, "SUPPLIER DC")>
    <InlineData(105, 67, "SUPPLIER DC RETURN")>
    <InlineData(106, 4, "PURCHASE RETURN")>
    Public Sub TitleFollowsTheTransaction(ByVal number As Integer, ByVal transId As Integer, ByVal title As String)
        AddGrn(number, False, "TransID", transId, "TransactionValidity", 1)
        Dim page As String = Post(GrnFields(number))
        Assert.Contains("<div>" & title & "</div>", page)
        Assert.Equal(transId = 4, page.Contains("<td>Prepared by "))
    End Sub

    <Fact>
    Public Sub CancelledGrnShowsReasonUserAndWatermark()
        AddGrn(107, False, "TransactionValidity", 1, "CancelledReason", "Wrong supplier", "UserCancelled", "manager")
        Dim page As String = Post(GrnFields(107))
        Assert.Contains("<div>GRN-Cancelled</div>", page)
        Assert.Contains("<div>Cancelled Reason :  Wrong supplier</div>", page)
        Assert.Contains("<div>Cancelled By :  manager</div>", page)
        Assert.Contains("<div>CANCELLED</div>", page)
    End Sub

    <Theory>
    <InlineData("999", "Error At : 9", "OErrChk : 7")>
    <InlineData("abc", "string &quot;abc&quot;", "OErrChk : 5.1")>
    Public Sub ErrorHidesTheViewerAndToolbars(ByVal number As String, ByVal message As String, ByVal errorStep As String)
        Dim page As String = Post(GrnFields(number))
        Assert.Contains(message, page)
        Assert.Contains(errorStep, page)
        Assert.DoesNotContain("rptViewer", page)
        Assert.DoesNotContain("rptToolbar", page)
        Assert.DoesNotContain("Reporttoolbar1", page)
    End Sub
End Class
