Imports System.Text.RegularExpressions
Imports Xunit

' An admission of its own for each test, whose page shows the rows that the test puts into the
' database; the settings go back to their defaults after it.
Public MustInherit Class AdmissionTest
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test and each Theory row, so every test gets a fresh
    ''' admission number and its page lists only the rows that test inserted.
    ''' </summary>
    Protected ReadOnly IpNo As String = NewAdmission()

    ''' <summary>
    ''' Runs after every test and puts back two decimal places and tax "Y", so a test that changes
    ''' the settings cannot affect the next one. This relies on tests running one at a time.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        SetSettings(2, "Y")
    End Sub

    ''' <summary>
    ''' The admission number is "IP" followed by hex digits from a GUID, so it can go into the query
    ''' string without escaping.
    ''' </summary>
    Protected Function Page() As String
        Return Text(GetPage("?IpNo=" & IpNo))
    End Function
End Class

' The lists of discharge bills and rooms, formatted by the page's handlers.
Public Class ListTests
    Inherits AdmissionTest

    ''' <summary>
    ''' The bill number is stored as dm_no, and the number with a trailing "0" is stored as
    ''' dmc_slno, so "DB-1" gives "DB-10". Every other column is fixed: the final credit is 34.5 and
    ''' the paid status is 'Paid'. Only the net amount and the cancel flag vary between tests.
    ''' </summary>
    Private Sub AddDischargeBill(number As String, cancel As String, netAmount As Decimal)
        Execute("INSERT INTO discharge_bills (ip_no, dmc_slno, dm_no, dmd_date, pt_no, ptc_ptname, dmn_netamt, dmn_finalptpayable, dmn_finalcredit, dmc_cancel, paidstatus) " &
                "VALUES ($1, $2, $3, '2026-12-03 10:30', 'P1001', 'Asha Rao', $4, 200, 34.5, $5, 'Paid')", IpNo, number & "0", number, netAmount, cancel)
    End Sub

    ''' <summary>
    ''' Every room has the same rent of 500 and tax of 67.5. Only the room number and the insured
    ''' flag vary, and the insured flag decides whether the room's checkbox is checked.
    ''' </summary>
    Private Sub AddRoomRent(roomNo As String, insured As String)
        Execute("INSERT INTO room_rent_details (ip_no, category, rm_slno, rentamt, days, grossamnt, discount, netamnt, taxper, taxamt, insured) " &
                "VALUES ($1, 'Ward', $2, 500, 3, 1500, 150, 1350, 5, 67.5, $3)", IpNo, roomNo, insured)
    End Sub

    <Fact>
    Public Sub DischargeBillsShowTheAdmissionsBills()
        AddDischargeBill("DB-1", "", 1234.5D)
        AddDischargeBill("DB-2", "", 99.1D)
        Dim shown = Page()
        ' ItemValues sorts what it finds, so this check does not depend on the order in which the
        ' page lists the bills.
        Assert.Equal({"DB-1", "DB-2"}, ItemValues(shown, "rptsearch", "srchdisnohidden"))
        ' The stored timestamp shows as day/month/year without its time part.
        Assert.Equal({"03/12/2026", "03/12/2026"}, ItemValues(shown, "rptsearch", "srchdisdatehidden"))
        Assert.Matches(">\s*1234.50</label>", shown)
        Assert.Matches(">\s*99.10</label>", shown)
        ' The fixed final credit of 34.5 appears as 34.50 under the default two decimal places.
        Assert.Matches(">\s*34.50</label>", shown)
        ' The status label has a trailing space after "Paid", so the pattern has to match it
        ' exactly.
        Assert.Matches(">\s*Paid </label>", shown)
    End Sub

    <Fact>
    Public Sub ModifiedBillsShowTheAdmissionsBills()
        For Each bill In {("MB-1", 1234.5D), ("MB-2", 10D)}
            ' Only four columns are filled here. The amounts 1234.5 and 10 should appear as
            ' 1234.50 and 10.00.
            Execute("INSERT INTO modified_discharge_bills (ip_no, dm_no, dmd_date, dmn_netamt) VALUES ($1, $2, '2026-12-03 10:30', $3)", IpNo, bill.Item1, bill.Item2)
        Next
        Dim shown = Page()
        Assert.Equal({"MB-1", "MB-2"}, ItemValues(shown, "rptModifiedBills", "srchdisnohidden"))
        Assert.Equal({"03/12/2026", "03/12/2026"}, ItemValues(shown, "rptModifiedBills", "srchdisdatehidden"))
        Assert.Matches(">\s*1234.50</label>", shown)
        Assert.Matches(">\s*10.00</label>", shown)
    End Sub

    <Fact>
    Public Sub RoomRentDetailsShowTheAdmissionsRooms()
        AddRoomRent("R1", "Y")
        AddRoomRent("R2", "Y")
        Dim shown = Page()
        Assert.Equal({"R1", "R2"}, ItemValues(shown, "rptRoomRentDetl", "hfdetlRmslno"))
        ' The rate and tax inputs show the stored values as they are ("500", "67.5"), not padded
        ' to the decimal count the way the amount labels are.
        Assert.Equal({"500", "500"}, ItemValues(shown, "rptRoomRentDetl", "txtRate"))
        Assert.Equal({"67.5", "67.5"}, ItemValues(shown, "rptRoomRentDetl", "txtTaxAmt"))
    End Sub

    <Fact>
    Public Sub PatientRoomsShowTheAdmissionsRooms()
        For Each roomNo In {"R1", "R2"}
            Execute("INSERT INTO patient_rooms (ip_no, bdc_no, rtc_desc, rm_slno, days, rmd_occupdate, rmd_relesedate, rent, totalnet) " &
                    "VALUES ($1, 'B-12', 'General Ward', $2, 3, '01/12/2026', '04/12/2026', 500, 1350)", IpNo, roomNo)
        Next
        Dim shown = Page()
        Assert.Equal({"R1", "R2"}, ItemValues(shown, "rptPtRoomSearch", "hidrmslno"))
        Assert.Equal({"01/12/2026", "01/12/2026"}, ItemValues(shown, "rptPtRoomSearch", "hfOccupDate"))
        Assert.Equal({"500", "500"}, ItemValues(shown, "rptPtRoomSearch", "lblRent"))
        ' The release date is read from label text, not from an input value, so this uses
        ' ItemLabels.
        Assert.Equal({"04/12/2026", "04/12/2026"}, ItemLabels(shown, "rptPtRoomSearch", "lblRelease"))
    End Sub

    <Fact>
    Public Sub RoomCategoriesListsAllCategories()
        ' Room categories are not tied to an admission, so NewAdmission is only used here as a
        ' unique code. Other rows may exist in the table, which is why the test checks with
        ' Contains rather than comparing the whole list.
        Dim codes = {NewAdmission(), NewAdmission()}.Order().ToArray()
        For Each code In codes
            Execute("INSERT INTO room_categories (rc_code, rcc_desc) VALUES ($1, 'Suite')", code)
        Next
        Dim shown = ItemValues(Page(), "rptRoomcatgory", "hidRccode")
        Assert.Contains(codes(0), shown)
        Assert.Contains(codes(1), shown)
    End Sub

    <Fact>
    Public Sub AmountsTakeThreePlacesWhenTheDecimalCountIsThree()
        ' Dispose restores two decimal places afterwards. With three places, 1234.5 is expected to
        ' show as 1234.500.
        SetSettings(3, "Y")
        AddDischargeBill("DB-1", "", 1234.5D)
        Assert.Matches(">\s*1234.500</label>", Page())
    End Sub

    <Theory>
    <InlineData("N", 2)>
    <InlineData("n", 0)>
    Public Sub TaxCellsAreHiddenOnlyForExactlyN(taxEnabled As String, hiddenCells As Integer)
        ' The pattern counts the hidden cells that contain inputs of the item named ctl01. An
        ' uppercase "N" should hide two of them and a lowercase "n" none, so the comparison is
        ' case-sensitive.
        SetSettings(2, taxEnabled)
        AddRoomRent("R1", "Y")
        Dim shown = Page()
        Assert.Equal(hiddenCells, Regex.Matches(shown, "<td style='Display:none'>\s*<input[^>]*name=""rptRoomRentDetl\$ctl01\$").Count)
    End Sub

    <Fact>
    Public Sub ACancelledBillIsMarkedCancelled()
        ' A cancel flag of "C" should give exactly one red bold row and a status reading
        ' "Cancelled Paid". A flag of "N" counts as not cancelled.
        AddDischargeBill("DB-1", "C", 1D)
        AddDischargeBill("DB-2", "N", 2D)
        Dim shown = Page()
        Assert.Single(Regex.Matches(shown, "<tr class=""Selectedrow"" style='color:Red;font-weight:bold;'>"))
        Assert.Single(Regex.Matches(shown, ">\s*Cancelled\s+Paid </label>"))
    End Sub

    <Fact>
    Public Sub OnlyAnInsuredRoomIsChecked()
        AddRoomRent("R1", "Y")
        AddRoomRent("R2", "N")
        ' The pattern allows only one digit after ctl0, which is enough for the two rooms added
        ' here.
        Dim boxes = Regex.Matches(Page(), "<input name=""rptRoomRentDetl\$ctl0\d\$chkInsured""[^>]*>")
        Assert.Equal(2, boxes.Count)
        Assert.Single(boxes, Function(box) box.Value.Contains("checked=""checked"""))
    End Sub

    <Fact>
    Public Sub WithoutIpNoNothingIsBound()
        AddDischargeBill("DB-1", "", 1D)
        ' The category code is this test's own admission number, so it is unique, and without IpNo
        ' it still must not appear. Even lists not tied to an admission stay unbound.
        Execute("INSERT INTO room_categories (rc_code, rcc_desc) VALUES ($1, 'Suite')", IpNo)
        Dim shown = Text(GetPage())
        Assert.Empty(ItemValues(shown, "rptsearch", "srchdisnohidden"))
        Assert.Empty(ItemValues(shown, "rptRoomcatgory", "hidRccode"))
    End Sub

    <Fact>
    Public Sub AnIpNoWithoutRowsGivesEmptyLists()
        Dim shown = Page()
        ' The page should echo the query's IpNo into the hidden hidipno field even when no rows
        ' exist.
        Assert.Matches("<input name=""hidipno"" id=""hidipno"" type=""hidden"" value=""" & IpNo & """", shown)
        Assert.Empty(ItemValues(shown, "rptsearch", "srchdisnohidden"))
        Assert.Empty(ItemValues(shown, "rptModifiedBills", "srchdisnohidden"))
        Assert.Empty(ItemValues(shown, "rptRoomRentDetl", "hfdetlRmslno"))
        Assert.Empty(ItemValues(shown, "rptPtRoomSearch", "hidrmslno"))
    End Sub
End Class
