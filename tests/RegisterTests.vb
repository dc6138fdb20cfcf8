''' <summary>
''' Each test puts its own vendor, and where needed items and movements, straight into the database.
''' It then opens the register signed in and reads the visible text of the partial response that a
''' BTNforClear postback returns. Codes from Site.NewCode keep each test's rows apart from other
''' tests' rows.
''' </summary>
Public Class RegisterTests

    Private Shared Function NewVendor() As String
        Dim vendor = Site.NewCode("V")
        Site.Execute("INSERT INTO laundry_vendor VALUES (@p0, @p1)", vendor, "Vendor " & vendor)
        Return vendor
    End Function

    <Fact>
    Public Sub FirstLoadCarriesTheVendors()
        Dim vendor = NewVendor()
        ' The vendors reach the page as a JSON array passed to SetVendors, and the leading .* lets
        ' other vendors come before this one.
        Assert.Matches("SetVendors\(\[.*\{""code"":""" & vendor & """,""name"":""Vendor " & vendor & """\}", New Site().SignInAndOpen())
    End Sub

    <Fact>
    Public Sub RegisterShowsOpeningStockAndEachDaysRunningBalances()
        Dim vendor = NewVendor()
        ' Item names sort gown, coat, cap. The gown has opening stock, the coat none, and the cap's
        ' balance falls to zero and rises again.
        Dim gown = "A" & vendor, coat = "B" & vendor, cap = "C" & vendor
        For Each item In {gown, coat, cap}
            Site.Execute("INSERT INTO laundry_item (item_code, item_name) VALUES (@p0, @p0)", item)
        Next
        For Each movement In {(gown, "2026-03-01", "I", 10), (gown, "2026-03-05", "R", 3), (cap, "2026-03-02", "I", 2),
                              (gown, "2026-03-10", "I", 5), (gown, "2026-03-10", "R", 2), (coat, "2026-03-10", "I", 4), (cap, "2026-03-10", "R", 2),
                              (coat, "2026-03-11", "I", 2), (cap, "2026-03-11", "I", 4),
                              (gown, "2026-03-12", "R", 4), (cap, "2026-03-12", "I", 2), (gown, "2026-03-14", "I", 1)}
            Site.Execute("INSERT INTO laundry_vendor_movement (vendor_code, movement_date, item_code, movement_type, quantity) VALUES (@p0, @p1::date, @p2, @p3, @p4)",
                         vendor, movement.Item2, movement.Item1, movement.Item3, movement.Item4)
        Next
        Dim browser As New Site()
        browser.SignInAndOpen()
        ' Opening stock uses only movements before 10/03, so the 01/03 to 05/03 rows land there,
        ' while the 14/03 issue falls after the range.
        Dim delta = browser.PostBack("BTNforClear", "Vendor " & vendor, vendor, "10/03/2026", "13/03/2026")

        ' Gown is 10 issued less 3 returned, giving 7, and cap is 2 less 0, giving 2. The coat has
        ' no earlier movement and so has no row.
        Assert.Equal($"Vender: Vendor {vendor} Opening stock as on: 10/03/2026 sl# Item Issued Returned Balance 1 {gown} 10 3 7 2 {cap} 2 0 2",
                     Site.TextBetween(delta, "id=""updPanel1""", "id=""DivNoStock"""))
        Dim header = "sl# Item Issued Qty Received Qty Balance"
        ' Each day lists only the items moved that day and carries the balances on: gown 7+5-2=10
        ' then 10-4=6, coat 4 then 6, cap 2-2=0 then 4 and 6. 13/03 has no movement and so no
        ' block.
        Assert.Equal($"10/03/2026 {header} 1 {gown} 5 2 10 2 {coat} 4 0 4 3 {cap} 0 2 0 " &
                     $"11/03/2026 {header} 1 {coat} 2 0 6 2 {cap} 4 0 4 " &
                     $"12/03/2026 {header} 1 {gown} 0 4 6 2 {cap} 2 0 6",
                     Site.TextBetween(delta, "id=""divStock""", "id=""BTNforClear"""))
    End Sub

    <Fact>
    Public Sub RangeWithoutMovementSaysSoInDivNoStock()
        Dim vendor = NewVendor()
        Dim browser As New Site()
        browser.SignInAndOpen()
        Dim delta = browser.PostBack("BTNforClear", "Vendor " & vendor, vendor, "01/03/2026", "05/03/2026")
        Assert.Equal("The vendor had no issue or return from 01/03/2026 to 05/03/2026.", Site.TextBetween(delta, "id=""DivNoStock""", "id=""updstock"""))
    End Sub

End Class
