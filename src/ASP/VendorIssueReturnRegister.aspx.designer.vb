Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()> _
    Public Class laundry_vendorissuereturnregister_aspx
        Inherits Global.Laundry_VendorIssueReturnRegister
        Implements System.Web.SessionState.IRequiresSessionState

        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/Laundry/VendorIssueReturnRegister.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies() As String = New String(1) {}
                dependencies(0) = "~/Laundry/VendorIssueReturnRegister.aspx"
                dependencies(1) = "~/Laundry/VendorIssueReturnRegister.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            Me.Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control2() As System.Web.UI.HtmlControls.HtmlTitle
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlTitle = New System.Web.UI.HtmlControls.HtmlTitle()
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Uniform Issue/Return from vendor"))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlLink
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlLink = New System.Web.UI.HtmlControls.HtmlLink()
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "shortcut icon")
            __ctrl.Href = "../Img/favicon.ico"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlLink
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlLink = New System.Web.UI.HtmlControls.HtmlLink()
            __ctrl.Href = "../css/LaundryStyle.css"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlLink
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlLink = New System.Web.UI.HtmlControls.HtmlLink()
            __ctrl.Href = "../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control6() As System.Web.UI.HtmlControls.HtmlLink
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlLink = New System.Web.UI.HtmlControls.HtmlLink()
            __ctrl.Href = "../CSS/EMRStyle.css"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlHead = New System.Web.UI.HtmlControls.HtmlHead("head")
            Me.Head1 = __ctrl
            __ctrl.ID = "Head1"
            Dim title As System.Web.UI.HtmlControls.HtmlTitle = Me.__BuildControl__control2()
            Dim iconLink As System.Web.UI.HtmlControls.HtmlLink
            Dim laundryStyleLink As System.Web.UI.HtmlControls.HtmlLink
            Dim jqueryUiLink As System.Web.UI.HtmlControls.HtmlLink
            Dim emrStyleLink As System.Web.UI.HtmlControls.HtmlLink
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(title)
            iconLink = Me.__BuildControl__control3()
            __parser.AddParsedSubObject(iconLink)
            laundryStyleLink = Me.__BuildControl__control4()
            __parser.AddParsedSubObject(laundryStyleLink)
            jqueryUiLink = Me.__BuildControl__control5()
            __parser.AddParsedSubObject(jqueryUiLink)
            emrStyleLink = Me.__BuildControl__control6()
            __parser.AddParsedSubObject(emrStyleLink)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 17082, True))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlScriptManger1() As System.Web.UI.ScriptManager
            Dim __ctrl As System.Web.UI.ScriptManager = New System.Web.UI.ScriptManager()
            Me.ScriptManger1 = __ctrl
            __ctrl.ID = "ScriptManger1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control7(ByVal __ctrl As System.Web.UI.Control)
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                <div class=""divLoadStatus"">" & vbCrLf & "                    Processing.. Please Wait...</div>" & vbCrLf & "            "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlUpdateProgess1() As System.Web.UI.UpdateProgress
            Dim __ctrl As System.Web.UI.UpdateProgress = New System.Web.UI.UpdateProgress()
            Me.UpdateProgess1 = __ctrl
            __ctrl.ProgressTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control7))
            __ctrl.ID = "UpdateProgess1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltxtVendor() As System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText = New System.Web.UI.HtmlControls.HtmlInputText()
            Me.txtVendor = __ctrl
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Mandatory")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 210px;")
            __ctrl.ID = "txtVendor"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("autofocus", "")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
            __ctrl.Value = ""
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("tabindex", "1")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("placeholder", "Vendor")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlhidVendorCode() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.hidVendorCode = __ctrl
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hidVendorCode"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control10() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 4%")
            Dim vendorText As System.Web.UI.HtmlControls.HtmlInputText
            Dim vendorCode As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17082, 297, True))
            vendorText = Me.__BuildControltxtVendor()
            __parser.AddParsedSubObject(vendorText)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))
            vendorCode = Me.__BuildControlhidVendorCode()
            __parser.AddParsedSubObject(vendorCode)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        </div>" & vbCrLf & "                                    "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control9(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
            Dim cell As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control10()
            __ctrl.Add(cell)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlDataEntryRow_1() As System.Web.UI.HtmlControls.HtmlTableRow
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow = New System.Web.UI.HtmlControls.HtmlTableRow()
            Me.DataEntryRow_1 = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "DataEntryRow_1"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "")
            Me.__BuildControl__control9(__ctrl.Cells)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltxtDateFrom() As System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText = New System.Web.UI.HtmlControls.HtmlInputText()
            Me.txtDateFrom = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.Size = 25
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Mandatory")
            __ctrl.MaxLength = 30
            __ctrl.ID = "txtDateFrom"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "javascript:NewCal('txtDateFrom','ddmmyyyy')")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("placeholder", "Date of Transaction")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("tabindex", "2")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltxtToDate() As System.Web.UI.HtmlControls.HtmlInputText
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText = New System.Web.UI.HtmlControls.HtmlInputText()
            Me.txtToDate = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.Size = 25
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "Mandatory")
            __ctrl.MaxLength = 30
            __ctrl.ID = "txtToDate"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "javascript:NewCal('txtToDate','ddmmyyyy')")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("placeholder", "Date of Transaction")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("tabindex", "2")
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlcmdClear() As System.Web.UI.WebControls.Button
            Dim __ctrl As System.Web.UI.WebControls.Button = New System.Web.UI.WebControls.Button()
            Me.cmdClear = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "cmdClear"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 100px; cursor: pointer;")
            __ctrl.Text = "Clear"
            __ctrl.CssClass = "NewButton"
            __ctrl.UseSubmitBehavior = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlcmdClose() As System.Web.UI.WebControls.Button
            Dim __ctrl As System.Web.UI.WebControls.Button = New System.Web.UI.WebControls.Button()
            Me.cmdClose = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "cmdClose"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "cursor: pointer;")
            __ctrl.Text = "Close [Alt+O]"
            __ctrl.AccessKey = "o"
            __ctrl.CssClass = "NewButton"
            __ctrl.UseSubmitBehavior = False
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlDivButons() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.DivButons = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "DivButons"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 50px; top: 57px; overflow: hidden;")
            Dim clearButton As System.Web.UI.WebControls.Button
            Dim closeButton As System.Web.UI.WebControls.Button
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17379, 566, True))
            clearButton = Me.__BuildControlcmdClear()
            __parser.AddParsedSubObject(clearButton)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                        "))
            closeButton = Me.__BuildControlcmdClose()
            __parser.AddParsedSubObject(closeButton)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlDivVenderName() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("span")
            Me.DivVenderName = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "DivVenderName"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControllblOpnStock() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
            Me.lblOpnStock = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "color: black;")
            __ctrl.ID = "lblOpnStock"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control12(ByVal __ctrl As System.Web.UI.Control)
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17945, 1279, True))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control14() As System.Web.UI.DataBoundLiteralControl
            Dim __ctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(3, 2)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                                        <tr class=""TableData"" style=""height: 30px;"">" & vbCrLf & "                                            <td align=""center"">" & vbCrLf & "                                                ")
            __ctrl.SetStaticString(1, vbCrLf & "                                            </td>" & vbCrLf & "                                            <td align=""left"">" & vbCrLf & "                                                ")
            __ctrl.SetStaticString(2, vbCrLf & "                                                ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control14
            Return __ctrl
        End Function

        Public Sub __DataBind__control14(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As System.Web.UI.WebControls.RepeaterItem = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("SlNo"), System.Globalization.CultureInfo.CurrentCulture))
            target.SetDataBoundString(1, System.Convert.ToString(Container.DataItem("ItemName"), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control15() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            __ctrl.TemplateControl = Me
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hidItemName"
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control15
            Return __ctrl
        End Function

        Public Sub __DataBinding__control15(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim dataBindingExpressionBuilderTarget As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            Dim Container As System.Web.UI.WebControls.RepeaterItem = CType(dataBindingExpressionBuilderTarget.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            dataBindingExpressionBuilderTarget.Value = System.Convert.ToString(Container.DataItem("ItemName"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control16() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            __ctrl.TemplateControl = Me
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hidItemCode"
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control16
            Return __ctrl
        End Function

        Public Sub __DataBinding__control16(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim dataBindingExpressionBuilderTarget As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            Dim Container As System.Web.UI.WebControls.RepeaterItem = CType(dataBindingExpressionBuilderTarget.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            dataBindingExpressionBuilderTarget.Value = System.Convert.ToString(Container.DataItem("item_code"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control17() As System.Web.UI.DataBoundLiteralControl
            Dim __ctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(2, 1)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                                            </td>" & vbCrLf & "                                            <td style=""padding-right: 60px; width: 54px;"" align=""right"">" & vbCrLf & "                                                ")
            __ctrl.SetStaticString(1, vbCrLf & "                                                ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control17
            Return __ctrl
        End Function

        Public Sub __DataBind__control17(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As System.Web.UI.WebControls.RepeaterItem = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("Issued"), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control18() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            __ctrl.TemplateControl = Me
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hidIssuedQty"
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control18
            Return __ctrl
        End Function

        Public Sub __DataBinding__control18(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim dataBindingExpressionBuilderTarget As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            Dim Container As System.Web.UI.WebControls.RepeaterItem = CType(dataBindingExpressionBuilderTarget.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            dataBindingExpressionBuilderTarget.Value = System.Convert.ToString(Container.DataItem("Issued"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control19() As System.Web.UI.DataBoundLiteralControl
            Dim __ctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(2, 1)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                                            </td>" & vbCrLf & "                                            <td style=""padding-right: 60px; width: 54px;"" align=""right"">" & vbCrLf & "                                                ")
            __ctrl.SetStaticString(1, vbCrLf & "                                                ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control19
            Return __ctrl
        End Function

        Public Sub __DataBind__control19(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As System.Web.UI.WebControls.RepeaterItem = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("Return"), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control20() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            __ctrl.TemplateControl = Me
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hidIroningRate"
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control20
            Return __ctrl
        End Function

        Public Sub __DataBinding__control20(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim dataBindingExpressionBuilderTarget As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            Dim Container As System.Web.UI.WebControls.RepeaterItem = CType(dataBindingExpressionBuilderTarget.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            dataBindingExpressionBuilderTarget.Value = System.Convert.ToString(Container.DataItem("Return"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control21() As System.Web.UI.DataBoundLiteralControl
            Dim __ctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(2, 1)
            __ctrl.TemplateControl = Me
            __ctrl.SetStaticString(0, vbCrLf & "                                            </td>" & vbCrLf & "                                            <td style=""padding-right: 60px; width: 54px;"" align=""right"">" & vbCrLf & "                                                ")
            __ctrl.SetStaticString(1, vbCrLf & "                                                ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control21
            Return __ctrl
        End Function

        Public Sub __DataBind__control21(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            Dim Container As System.Web.UI.WebControls.RepeaterItem = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("Balance"), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control22() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            __ctrl.TemplateControl = Me
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hidReturnedQty"
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control22
            Return __ctrl
        End Function

        Public Sub __DataBinding__control22(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim dataBindingExpressionBuilderTarget As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            Dim Container As System.Web.UI.WebControls.RepeaterItem = CType(dataBindingExpressionBuilderTarget.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            dataBindingExpressionBuilderTarget.Value = System.Convert.ToString(Container.DataItem("Balance"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control13(ByVal __ctrl As System.Web.UI.Control)
            Dim nameLiteral As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control14()
            Dim itemNameHidden As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim itemCodeHidden As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim issuedLiteral As System.Web.UI.DataBoundLiteralControl
            Dim issuedHidden As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim returnLiteral As System.Web.UI.DataBoundLiteralControl
            Dim returnHidden As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim balanceLiteral As System.Web.UI.DataBoundLiteralControl
            Dim balanceHidden As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(nameLiteral)
            itemNameHidden = Me.__BuildControl__control15()
            __parser.AddParsedSubObject(itemNameHidden)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
            itemCodeHidden = Me.__BuildControl__control16()
            __parser.AddParsedSubObject(itemCodeHidden)
            issuedLiteral = Me.__BuildControl__control17()
            __parser.AddParsedSubObject(issuedLiteral)
            issuedHidden = Me.__BuildControl__control18()
            __parser.AddParsedSubObject(issuedHidden)
            returnLiteral = Me.__BuildControl__control19()
            __parser.AddParsedSubObject(returnLiteral)
            returnHidden = Me.__BuildControl__control20()
            __parser.AddParsedSubObject(returnHidden)
            balanceLiteral = Me.__BuildControl__control21()
            __parser.AddParsedSubObject(balanceLiteral)
            balanceHidden = Me.__BuildControl__control22()
            __parser.AddParsedSubObject(balanceHidden)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                    "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control23(ByVal __ctrl As System.Web.UI.Control)
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        </table>" & vbCrLf & "                                    "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlrptOpenBal() As System.Web.UI.WebControls.Repeater
            Dim __ctrl As System.Web.UI.WebControls.Repeater = New System.Web.UI.WebControls.Repeater()
            Me.rptOpenBal = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.HeaderTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control12))
            __ctrl.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control13))
            __ctrl.FooterTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control23))
            __ctrl.ID = "rptOpenBal"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlDivNoStock() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.DivNoStock = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "DivNoStock"
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control11(ByVal __ctrl As System.Web.UI.Control)
            Dim vendorName As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim openStockLabel As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim openBalanceRepeater As System.Web.UI.WebControls.Repeater
            Dim noStock As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                <div class="""" style=""color: black; margin-top: 10px; width: 22%; border-radius: 10px 10px 10px 10px;"">" & vbCrLf & "                                    <span class="""" style=""color: rgb(23, 91, 239);"">Vender:&nbsp;</span> "))
            vendorName = Me.__BuildControlDivVenderName()
            __parser.AddParsedSubObject(vendorName)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(19224, 286, True))
            openStockLabel = Me.__BuildControllblOpnStock()
            __parser.AddParsedSubObject(openStockLabel)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                </div>" & vbCrLf & "                                "))
            openBalanceRepeater = Me.__BuildControlrptOpenBal()
            __parser.AddParsedSubObject(openBalanceRepeater)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            noStock = Me.__BuildControlDivNoStock()
            __parser.AddParsedSubObject(noStock)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlupdPanel1() As System.Web.UI.UpdatePanel
            Dim __ctrl As System.Web.UI.UpdatePanel = New System.Web.UI.UpdatePanel()
            Me.updPanel1 = __ctrl
            __ctrl.ContentTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control11))
            __ctrl.ID = "updPanel1"
            __ctrl.UpdateMode = System.Web.UI.UpdatePanelUpdateMode.Conditional
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControldivStock() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.divStock = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "")
            __ctrl.ID = "divStock"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 2%; position: relative;")
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control24(ByVal __ctrl As System.Web.UI.Control)
            Dim stock As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            stock = Me.__BuildControldivStock()
            __parser.AddParsedSubObject(stock)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlupdstock() As System.Web.UI.UpdatePanel
            Dim __ctrl As System.Web.UI.UpdatePanel = New System.Web.UI.UpdatePanel()
            Me.updstock = __ctrl
            __ctrl.ContentTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control24))
            __ctrl.ID = "updstock"
            __ctrl.UpdateMode = System.Web.UI.UpdatePanelUpdateMode.Conditional
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControldivRepeater() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.divRepeater = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "divRepeater"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "LGBorder")
            __ctrl.Visible = False
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 470px;" & vbCrLf & "                    overflow: auto; margin-top: 12px; width: 98%; left: 9px;")
            Dim panel As System.Web.UI.UpdatePanel
            Dim stockPanel As System.Web.UI.UpdatePanel
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(19510, 657, True))
            panel = Me.__BuildControlupdPanel1()
            __parser.AddParsedSubObject(panel)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
            stockPanel = Me.__BuildControlupdstock()
            __parser.AddParsedSubObject(stockPanel)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlLBLmsg() As System.Web.UI.WebControls.Label
            Dim __ctrl As System.Web.UI.WebControls.Label = New System.Web.UI.WebControls.Label()
            Me.LBLmsg = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "LBLmsg"
            __ctrl.Visible = False
            __ctrl.ForeColor = System.Drawing.Color.Green
            __ctrl.Font.Size = New System.Web.UI.WebControls.FontUnit(New System.Web.UI.WebControls.Unit(12.0R, System.Web.UI.WebControls.UnitType.Point))
            __ctrl.Text = ""
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlBTNforClear() As System.Web.UI.WebControls.Button
            Dim __ctrl As System.Web.UI.WebControls.Button = New System.Web.UI.WebControls.Button()
            Me.BTNforClear = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "BTNforClear"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "visibility: hidden;")
            __ctrl.UseSubmitBehavior = False
            __ctrl.Text = "Button"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control8(ByVal __ctrl As System.Web.UI.Control)
            Dim entryRow As System.Web.UI.HtmlControls.HtmlTableRow
            Dim dateFrom As System.Web.UI.HtmlControls.HtmlInputText
            Dim dateTo As System.Web.UI.HtmlControls.HtmlInputText
            Dim buttons As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim repeaterDiv As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim message As System.Web.UI.WebControls.Label
            Dim registerButton As System.Web.UI.WebControls.Button
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20167, 455, True))
            entryRow = Me.__BuildControlDataEntryRow_1()
            __parser.AddParsedSubObject(entryRow)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20622, 538, True))
            dateFrom = Me.__BuildControltxtDateFrom()
            __parser.AddParsedSubObject(dateFrom)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(21160, 292, True))
            dateTo = Me.__BuildControltxtToDate()
            __parser.AddParsedSubObject(dateTo)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(21452, 304, True))
            buttons = Me.__BuildControlDivButons()
            __parser.AddParsedSubObject(buttons)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                        </div>" & vbCrLf & "                    </div>" & vbCrLf & "                </div>" & vbCrLf & "                "))
            repeaterDiv = Me.__BuildControldivRepeater()
            __parser.AddParsedSubObject(repeaterDiv)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </div>" & vbCrLf & "                "))
            message = Me.__BuildControlLBLmsg()
            __parser.AddParsedSubObject(message)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
            registerButton = Me.__BuildControlBTNforClear()
            __parser.AddParsedSubObject(registerButton)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlUpdatePanel1() As System.Web.UI.UpdatePanel
            Dim __ctrl As System.Web.UI.UpdatePanel = New System.Web.UI.UpdatePanel()
            Me.UpdatePanel1 = __ctrl
            __ctrl.ContentTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control8))
            __ctrl.ID = "UpdatePanel1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlSummaryDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.SummaryDiv = __ctrl
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%; padding: 1px !important;box-sizing:border-box;margin-top:36px")
            __ctrl.ID = "SummaryDiv"
            Dim panel As System.Web.UI.UpdatePanel
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            panel = Me.__BuildControlUpdatePanel1()
            __parser.AddParsedSubObject(panel)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "          "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlCallingPageDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("iframe")
            Me.CallingPageDiv = __ctrl
            __ctrl.ID = "CallingPageDiv"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "max-width: 100%; display: none;")
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlForm = New System.Web.UI.HtmlControls.HtmlForm()
            Me.form1 = __ctrl
            __ctrl.ID = "form1"
            Dim scriptManager As System.Web.UI.ScriptManager
            Dim progress As System.Web.UI.UpdateProgress
            Dim summary As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim callingPage As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
            scriptManager = Me.__BuildControlScriptManger1()
            __parser.AddParsedSubObject(scriptManager)
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(21756, 557, True))
            progress = Me.__BuildControlUpdateProgess1()
            __parser.AddParsedSubObject(progress)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "         "))
            summary = Me.__BuildControlSummaryDiv()
            __parser.AddParsedSubObject(summary)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
            callingPage = Me.__BuildControlCallingPageDiv()
            __parser.AddParsedSubObject(callingPage)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "  " & vbCrLf & "    "))
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControlTree(ByVal __ctrl As laundry_vendorissuereturnregister_aspx)
            Me.InitializeCulture()
            Dim head As System.Web.UI.HtmlControls.HtmlHead
            Dim form As System.Web.UI.HtmlControls.HtmlForm
            Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            head = Me.__BuildControlHead1()
            __parser.AddParsedSubObject(head)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<body onload=""forFocusingCursor()"">" & vbCrLf & "    "))
            form = Me.__BuildControlform1()
            __parser.AddParsedSubObject(form)
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Overrides Function GetTypeHashCode() As Integer
            Return -94748653
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
