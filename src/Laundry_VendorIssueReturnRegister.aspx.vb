' Reports, for one laundry vendor and a date range, the stock balance held with the vendor day by
' day. Page_Load sends the vendor list to the client script. The report button parses the two
' dd/MM/yyyy dates, binds the vendor's opening stock as on the from date to a repeater, and asks
' LoadDailyStock for HTML tables. LoadDailyStock seeds a working table with the opening balances,
' then walks each day, adds that day's issued minus returned quantities to each item's running
' balance, and writes one table per day with activity. RunScript registers client script, both to
' hand data to the page and to close the hosting dialog.
Imports System.Web.UI
Imports System.IO
Imports System.IO.StringWriter
Imports System.Web
Imports Cylaza.Mediware.CAS.Domain

Partial Public Class Laundry_VendorIssueReturnRegister

    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Shared by the handlers for the session check and for writing exceptions to the log file.
    ''' </summary>
    Private objGenFun As New GenFunction

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Called before anything else on every request, postbacks included.
        objGenFun.CheckSession()
        ' Only on the first load; postbacks do not send the vendor list again.
        If Page.IsPostBack = False Then
            Try
                ' The vendors (code and name) go to the page's script, which offers them in txtVendor.
                Dim objLaund As New LaundryBLL
                Dim lstVendor As New List(Of Object)
                For Each drVendor As DataRow In objLaund.GetVenderList().Rows
                    ' Anonymous objects serialize to {code, name} pairs, which are the field names
                    ' the script receives.
                    lstVendor.Add(New With {.code = drVendor("VENDORCODE"), .name = drVendor("VENDORNAME")})
                Next
                ' True wraps the call in a document-ready handler, so SetVendors runs after the
                ' page's elements exist.
                RunScript("SetVendors(" & New System.Web.Script.Serialization.JavaScriptSerializer().Serialize(lstVendor) & ");", True)
            Catch ex As Exception
                objGenFun.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Builds the HTML for the daily section: one dated table for each day from _fdate to _todate
    ''' that has register rows, each row showing an item's issued and received quantities and its
    ''' running balance after that day. Returns an empty string when no day has rows, and Nothing
    ''' after a logged exception; the caller tells these two apart.
    ''' </summary>
    Private Function LoadDailyStock(_fdate As Date, _todate As Date) As String


        Dim objLaund As New LaundryBLL
        Dim objPatient As New PatientBLL
        Dim objPassessment As New PAssessmentBLL
        Dim dtRegisterData As New DataTable
        Dim _list As String
        Dim _getList As String = ""
        Dim _strHTML As String = ""
        Dim dtOpen_Bal As New DataTable
        Dim dtItem As New DataTable
        Dim dtVenderStockData As New DataTable
        Dim drVenderStockData As DataRow
        Dim dr As DataRow
        Dim opnQty As Double
        Dim _nCount As Integer
        Dim drFinal As DataRow
        Try
            objGenFun.CheckSession()

            ' Fetched one day wider on each side than the range; only the days _fdate to _todate
            ' are walked below.
            dtRegisterData = objLaund.GetVenderStock(hidVendorCode.Value.Trim(), _fdate.AddDays(-1), _todate.AddDays(1))
            ' Balances as on _fdate, the starting point the daily movements are added to.
            dtOpen_Bal = objLaund.GetVenderOpenStock(hidVendorCode.Value.Trim(), _fdate)
            ' The item list drives the per-day loop, so its order is the row order in every day's
            ' table, and an item missing from it never gets a row.
            dtItem = objLaund.loadItemData("", "", "", "")

            Dim TD As Date = _fdate
            dtVenderStockData.Columns.Add("SlNo")
            dtVenderStockData.Columns.Add("ItemName")
            dtVenderStockData.Columns.Add("item_code")
            dtVenderStockData.Columns.Add("Issued")
            dtVenderStockData.Columns.Add("Return")
            dtVenderStockData.Columns.Add("Balance")
            ' Copies the opening rows into a working table whose Balance column is updated in
            ' place as the days are walked, so each day starts from the previous day's result.
            For Each drRow As DataRow In dtOpen_Bal.Rows
                drVenderStockData = dtVenderStockData.NewRow()
                drVenderStockData("SlNo") = drRow("SlNo")
                drVenderStockData("ItemName") = drRow("ItemName")
                drVenderStockData("item_code") = drRow("item_code")
                drVenderStockData("Issued") = drRow("Issued")
                drVenderStockData("Return") = drRow("Return")
                drVenderStockData("Balance") = drRow("Balance")
                dtVenderStockData.Rows.Add(drVenderStockData)
                dtVenderStockData.AcceptChanges()
            Next
            While TD <= _todate
                ' Dates are matched as dd/MM/yyyy text; a day with no register row gets no heading
                ' or table at all.
                If dtRegisterData.Select("[Date]='" + TD.ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture) + "'").Count > 0 Then
                    _getList &= "<br/>"
                    _getList &= "<div clas='DivDtae UserName' style='color:black;'>" & TD.ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "</div>"
                    _getList &= "<table id='tblStock' class='TableData FS11 TableDataHover' style='width:100%;height: 29%;color: black;'>"
                    _getList &= "<tr class='TableHead' ><th> "
                    _getList &= "<span>sl#</span>"
                    _getList &= "</th>"
                    _getList &= "<th style='' >"
                    _getList &= "<span>Item</span>"
                    _getList &= "</th>"
                    _getList &= "<th style='' >"
                    _getList &= "<span>Issued Qty</span>"
                    _getList &= "</th>"
                    _getList &= "<th style='' >"
                    _getList &= "<span>Received Qty</span></th>"
                    _getList &= "<th style='' >"
                    _getList &= "<span>Balance</span></th></tr>"
                    Dim _fifinal As New DataTable
                    opnQty = 0
                    _nCount = 0
                    For i As Integer = 0 To dtItem.Rows.Count - 1

                        ' That day's movement for the item, or Nothing; if several rows match,
                        ' only the first is used.
                        dr = dtRegisterData.Select("Date='" & TD.ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "' and item_Code='" & dtItem.Rows(i)("ITEMCODE") & "' ").FirstOrDefault
                        ' The item's running balance row, carried over from earlier days.
                        drFinal = dtVenderStockData.Select(" item_Code='" & dtItem.Rows(i)("ITEMCODE") & "'").FirstOrDefault()
                        If IsNothing(drFinal) = False Then
                            ' Example: a carried balance of 10, with 5 issued and 3 returned that
                            ' day, gives 10 + 5 - 3 = 12, stored back so the next day starts at
                            ' 12; with no movement the balance stays 10 and no row is drawn.
                            If CDbl(drFinal("Balance")) <> 0 Then
                                If IsNothing(dr) = False Then
                                    opnQty = CDbl(drFinal("Balance")) + CDbl(dr("Issued")) - CDbl(dr("Return"))
                                Else
                                    opnQty = CDbl(drFinal("Balance"))
                                End If
                                drFinal("Balance") = opnQty
                            Else
                                ' With a zero carried balance, the day's net is issued minus
                                ' returned, starting from zero, and is carried in the found row.
                                If IsNothing(dr) = False Then
                                    opnQty = CDbl(dr("Issued")) - CDbl(dr("Return"))
                                    drFinal("Balance") = opnQty
                                End If

                            End If
                        Else
                            ' An item with no opening row starts from zero: its first movement,
                            ' for example 4 issued and 1 returned, adds a running row with balance
                            ' 3 that later days update.
                            If IsNothing(dr) = False Then
                                opnQty = CDbl(dr("Issued")) - CDbl(dr("Return"))

                                Dim Rw As DataRow = dtVenderStockData.NewRow()
                                Rw("SlNo") = ""
                                Rw("ItemName") = dr("itemName")
                                Rw("item_code") = dr("item_code")
                                Rw("Issued") = dr("Issued")
                                Rw("Return") = dr("Return")
                                Rw("Balance") = opnQty
                                dtVenderStockData.Rows.Add(Rw)

                            End If
                        End If

                        ' Only items that moved that day get a row, numbered from 1 within each
                        ' day's table; the Balance cell is the new running balance.
                        If IsNothing(dr) = False Then
                            _nCount += 1
                            _getList &= "<tr>"
                            _getList &= "<td style='padding-right: 60px; width: 54px;' align='Center'>" & _nCount & "</td>"

                            _getList &= "<td style='padding-right: 60px; width: 54px;' align='Left'>" & dr("itemName") & "</td>"
                            _getList &= "<td style='padding-right: 60px; width: 54px;' align='Right'>" & dr("Issued") & "</td>"
                            _getList &= "<td style='padding-right: 60px; width: 54px;' align='Right'>" & dr("Return") & "</td>"
                            _getList &= "<td style='padding-right: 60px; width: 54px;' align='Right'>" & opnQty & "</td>"
                            _getList &= "</tr>"
                        End If
                        ' Reset so an item with no movement cannot inherit the previous item's
                        ' value.
                        opnQty = 0
                        dtOpen_Bal.AcceptChanges()
                    Next
                    _nCount = 0
                    _getList &= "</table>"
                End If
                TD = TD.AddDays(1)
            End While
            _strHTML = _getList


            Return _strHTML

        Catch ex As Exception
            objGenFun.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            ' Nothing rather than an empty string, so the caller does not show the no-movement
            ' message after a failure.
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' Empties the dates and the vendor, including the hidden code that the report reads.
    ''' </summary>
    Protected Sub cmdClear_Click(sender As Object, e As EventArgs) Handles cmdClear.Click
        txtDateFrom.Value = ""
        txtToDate.Value = ""
        txtVendor.Value = ""
        hidVendorCode.Value = ""
        txtVendor.Focus()
    End Sub

    ''' <summary>
    ''' Posted by the page's script once a vendor is chosen and both dates are filled: shows the
    ''' vendor's opening stock as on the from date and each day's issues and returns.
    ''' </summary>
    Protected Sub BTNforClear_Click(sender As Object, e As EventArgs) Handles BTNforClear.Click
        Try
            ' Both dates must be exactly dd/MM/yyyy; otherwise ParseExact throws, the error is
            ' logged and the report is not refreshed.
            Dim _fdate As Date = Date.ParseExact(txtDateFrom.Value.Trim(), "dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture)
            Dim _todate As Date = Date.ParseExact(txtToDate.Value.Trim(), "dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture)
            Dim objLaund As New LaundryBLL
            ' Same opening balance source that LoadDailyStock seeds its running balances from, so
            ' the repeater shows the figures the first day builds on.
            rptOpenBal.DataSource = objLaund.GetVenderOpenStock(hidVendorCode.Value.Trim(), _fdate)
            rptOpenBal.DataBind()
            DivVenderName.InnerText = txtVendor.Value
            lblOpnStock.InnerText = txtDateFrom.Value.Trim()
            Dim _strHTML As String = LoadDailyStock(_fdate, _todate)
            divStock.InnerHtml = _strHTML
            ' An empty string means no day had movements; Nothing means LoadDailyStock failed, so
            ' the message is cleared instead.
            If IsNothing(_strHTML) = False AndAlso _strHTML.Length = 0 Then
                DivNoStock.InnerText = "The vendor had no issue or return from " & txtDateFrom.Value.Trim() & " to " & txtToDate.Value.Trim() & "."
            Else
                DivNoStock.InnerText = ""
            End If
            ' Shown once a report has been built, even when it has no daily tables.
            divRepeater.Visible = True
        Catch ex As Exception
            objGenFun.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & Web.HttpContext.Current.Request.RawUrl, ex, "", "")
        End Try
    End Sub

    ''' <summary>
    ''' Registers a block of client script to run when the response reaches the browser;
    ''' addScriptTag defers it to document ready.
    ''' </summary>
    Private Sub RunScript(ByVal Script As String, Optional ByVal addScriptTag As Boolean = False)
        If addScriptTag = True Then
            Script = "$(document).ready(function() {   " + Script + "});"
        End If

        ' Keys combine the current second with a random number, so two blocks registered in the
        ' same request do not share a key and the second is not dropped as a duplicate.
        ScriptManager.RegisterClientScriptBlock(Me, Me.GetType(), Date.Now.ToString("yyyyMMddHHmmss") & Rnd(1500), Script, True)
    End Sub


    Protected Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Try
            ' Closes the jQuery UI dialog in the parent window that hosts this page; no ready
            ' wrapper is needed because it touches only the parent.
            Me.RunScript("window.parent.$('#CallingPageDiv').dialog('close');", False)
        Catch ex As Exception
            Dim objGenFun As New GenFunction()
            objGenFun.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & Web.HttpContext.Current.Request.RawUrl, ex, "", "")
        End Try
    End Sub


End Class
