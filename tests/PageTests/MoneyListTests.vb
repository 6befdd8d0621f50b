Imports System.Text.RegularExpressions
Imports Xunit

' The lists of bills (procedure, pharmacy, surgery, refunds) and money (advances, allocations,
' credit details), formatted by the page's handlers.
Public Class MoneyListTests
    Inherits AdmissionTest

    ''' <summary>
    ''' The bill number is used as both bmc_slno and bm_no. The gross amount of 1000.5 should show
    ''' as 1000.50, and only a refund above zero gives the bill a refund button.
    ''' </summary>
    Private Sub AddProcedureBill(number As String, refund As Decimal)
        Execute("INSERT INTO procedure_bills (ip_no, bmc_slno, bm_no, bmd_date, bmn_groamt, bmn_netamt, taxch, taxcr, bmn_credit, bmn_refund, ouc_desc) " &
                "VALUES ($1, $2, $2, '03/12/2026', 1000.5, 990.5, 5, 6, 100, $3, 'Lab')", IpNo, number, refund)
    End Sub

    ''' <summary>
    ''' The non-insured tax and cess are 1 and 2, the insured ones are 3 and 4, and the credit is
    ''' 100.
    ''' </summary>
    Private Sub AddPharmacyBill(number As String)
        Execute("INSERT INTO pharmacy_bills (ip_no, bmc_slno, bm_no, bmd_date, doc_name, bmn_gramt, bmn_netamt, noninstax, noninscess, instax, inscess, bmn_credit) " &
                "VALUES ($1, $2, $2, '2026-12-03 10:30', 'Dr A', 500, 480, 1, 2, 3, 4, 100)", IpNo, number)
    End Sub

    ''' <summary>
    ''' Every line belongs to bill 'PB-1'. A scheme of exactly "N" leaves the line's insured box
    ''' unchecked.
    ''' </summary>
    Private Sub AddBillLine(slno As String, scheme As String)
        Execute("INSERT INTO procedure_bill_lines (ip_no, slno, bmc_slno, pdc_desc, pdn_qty, pdn_rate, bmn_netamt, rpc_scheme) " &
                "VALUES ($1, $2, 'PB-1', 'CBC', 2, 150, 300, $3)", IpNo, slno, scheme)
    End Sub

    ''' <summary>
    ''' An empty slno makes the row a category total rather than an item.
    ''' </summary>
    Private Sub AddCreditDetail(slno As String)
        Execute("INSERT INTO credit_details (ip_no, slno, category, grossamnt, netamnt, ptpay, creamnt) VALUES ($1, $2, 'Lab', 100, 90, 20, 70)", IpNo, slno)
    End Sub

    <Fact>
    Public Sub ProcedureBillsShowTheAdmissionsBills()
        AddProcedureBill("PB-1", 0)
        AddProcedureBill("PB-2", 0)
        Dim shown = Page()
        Assert.Equal({"PB-1", "PB-2"}, ItemValues(shown, "rptLabBills", "hdLabBillNo"))
        Assert.Equal({"1000.50", "1000.50"}, ItemLabels(shown, "rptLabBills", "lbGroAmnt"))
        ' The procedure bill date is stored as text and shown unchanged.
        Assert.Equal({"03/12/2026", "03/12/2026"}, ItemLabels(shown, "rptLabBills", "lbBmdDate"))
    End Sub

    <Fact>
    Public Sub ProcedureBillLinesShowTheAdmissionsLines()
        AddBillLine("1", "N")
        AddBillLine("2", "N")
        Dim shown = Page()
        Assert.Equal({"1", "2"}, ItemValues(shown, "rptLabBillBottom", "HidSlNo"))
        ' The rate label shows "150" as stored, with no decimal places added.
        Assert.Equal({"150", "150"}, ItemLabels(shown, "rptLabBillBottom", "lbBotRate"))
    End Sub

    <Fact>
    Public Sub RefundsShowTheAdmissionsRefunds()
        For Each number In {"RF-1", "RF-2"}
            Execute("INSERT INTO bill_refunds (ip_no, rfc_slno, rf_no, rfd_date, rfn_groamt, rfn_netamt) VALUES ($1, $2, $2, '2026-12-03 14:05:09', 120.5, 120.5)", IpNo, number)
        Next
        Dim shown = Page()
        Assert.Equal({"RF-1", "RF-2"}, ItemValues(shown, "rptBillRefund", "hidrfno"))
        ' The 14:05:09 time shows on a 12-hour clock with PM.
        Assert.Equal(2, Regex.Matches(shown, ">\s*03/12/2026 02:05:09 PM\s*</td>").Count)
        ' Each refund has a gross and a net of 120.5, so two refunds give four cells of 120.50.
        Assert.Equal(4, Regex.Matches(shown, ">\s*120.50\s*</td>").Count)
    End Sub

    <Fact>
    Public Sub PharmacyBillsShowTheAdmissionsBills()
        AddPharmacyBill("PH-1")
        AddPharmacyBill("PH-2")
        Dim shown = Page()
        Assert.Equal({"PH-1", "PH-2"}, ItemValues(shown, "rptpharm", "hidbmcslno"))
        ' The date cell must be directly followed by the bill number cell.
        Assert.Equal(2, Regex.Matches(shown, ">\s*03/12/2026\s*</td>\s*<td>\s*PH-\d").Count)
        ' The taxes and cesses, non-insured and insured, and the credit with the insured ones.
        For Each amount In {"3.00", "7.00", "107.00"}
            ' Worked values: 1 + 2 = 3.00, 3 + 4 = 7.00, and a credit of 100 + 7 = 107.00. Each
            ' value appears once per bill, so twice in total.
            Assert.Equal(2, Regex.Matches(shown, "<td align=""right""[^>]*>\s*" & amount & "\s*</td>").Count)
        Next
    End Sub

    <Fact>
    Public Sub SurgeriesShowTheAdmissionsSurgeries()
        For Each number In {"S1", "S2"}
            Execute("INSERT INTO surgeries (ip_no, sr_slno, surgerydate, src_desc, amount, taxamount) VALUES ($1, $2, '03/12/2026', 'Suture', 500, 12.5)", IpNo, number)
        Next
        Dim shown = Page()
        Assert.Equal({"S1", "S2"}, ItemValues(shown, "rptSurgery", "hidSrSlNo"))
        ' The tax of 12.5 shows as 12.50, directly before the surgery item's hidden input.
        Assert.Equal(2, Regex.Matches(shown, ">\s*12.50\s*<input name=""rptSurgery").Count)
    End Sub

    <Fact>
    Public Sub AdvancesShowTheAdmissionsAdvances()
        For Each number In {"AD-1", "AD-2"}
            Execute("INSERT INTO advances (ip_no, ar_slno, ar_no, ard_date, arn_amount, arn_settledamt, balance) VALUES ($1, $2, $2, '2026-12-03 14:05:09', 5000, 1000, 4000)", IpNo, number)
        Next
        Dim shown = Page()
        Assert.Equal({"AD-1", "AD-2"}, ItemValues(shown, "rptAdvance", "hidArslno"))
        Assert.Equal(2, Regex.Matches(shown, ">\s*03/12/2026 02:05:09 PM\s*</td>").Count)
        ' The amount of 5000 shows as 5000.00, directly before the advance item's hidden input.
        Assert.Equal(2, Regex.Matches(shown, ">\s*5000.00\s*<input name=""rptAdvance").Count)
    End Sub

    <Fact>
    Public Sub AllocationsShowTheAdmissionsAllocations()
        For Each number In {"DP-1", "DP-2"}
            Execute("INSERT INTO allocations (ip_no, dp_no, dpd_date, type, cuc_name, alloc_amt, discount, settled_amt) VALUES ($1, $2, '03/12/2026', 'Credit', 'Star Health', 700.25, 0, 700.25)", IpNo, number)
        Next
        Dim shown = Page()
        ' Allocations have no repeater inputs, so the rows are matched by their cell text.
        Assert.Matches("<td>\s*DP-1\s*</td>\s*<td>\s*03/12/2026\s*</td>", shown)
        Assert.Matches("<td>\s*DP-2\s*</td>", shown)
        ' Each allocation has an allocated and a settled amount of 700.25, so two rows give four
        ' cells. The zero discount is not matched by this pattern.
        Assert.Equal(4, Regex.Matches(shown, "<td align=""right"">\s*700.25\s*</td>").Count)
    End Sub

    <Fact>
    Public Sub CreditDetailsShowTheAdmissionsCategories()
        AddCreditDetail("1")
        AddCreditDetail("2")
        Dim shown = Page()
        Assert.Equal({"1", "2"}, ItemValues(shown, "rptcrdetails", "tblSLNO"))
        Assert.Equal({"Lab", "Lab"}, ItemValues(shown, "rptcrdetails", "tblPRCD"))
    End Sub

    <Fact>
    Public Sub OnlyABillWithARefundHasTheRefundButton()
        AddProcedureBill("PB-1", 50)
        AddProcedureBill("PB-2", 0)
        ' Bill PB-1 has a refund of 50 and PB-2 has none, so exactly one refund button should
        ' appear.
        Assert.Single(Regex.Matches(Page(), "name=""rptLabBills\$ctl0\d\$imgSearch"""))
    End Sub

    <Fact>
    Public Sub OnlyASchemeOfNLeavesTheLinesBoxUnchecked()
        AddBillLine("1", "N")
        AddBillLine("2", "S")
        Dim boxes = Regex.Matches(Page(), "<input[^>]*name=""rptLabBillBottom\$ctl0\d\$cbInsured""[^>]*>")
        Assert.Equal(2, boxes.Count)
        ' Only the line with scheme "S" should have a checked insured box.
        Assert.Single(boxes, Function(box) box.Value.Contains("checked=""checked"""))
    End Sub

    <Fact>
    Public Sub ACreditDetailWithoutSlnoIsACategoryTotal()
        AddCreditDetail("1")
        AddCreditDetail("")
        ' The line with an empty slno should give the only category total row.
        Assert.Single(Regex.Matches(Page(), "<tr class='clsCategrytotal'>"))
    End Sub

    <Theory>
    <InlineData("N", 4)>
    <InlineData("n", 0)>
    Public Sub PharmacyAndProcedureTaxColumnsAreHiddenOnlyForExactlyN(taxEnabled As String, hiddenCells As Integer)
        SetSettings(2, taxEnabled)
        AddPharmacyBill("PH-1")
        AddProcedureBill("PB-1", 0)
        Dim shown = Page()
        ' The hidden cells are counted two ways: right-aligned numeric cells, plus hidden cells
        ' that hold procedure bill labels. A tax setting of "N" should hide four, and "n" none.
        Dim hidden = Regex.Matches(shown, "<td align=""right"" style='Display:none'>\s*[\d.]+\s*</td>").Count +
                     Regex.Matches(shown, "<td style='Display:none'>\s*<span id=""rptLabBills_ctl\d+_\w+_\d+""").Count
        Assert.Equal(hiddenCells, hidden)
    End Sub
End Class
