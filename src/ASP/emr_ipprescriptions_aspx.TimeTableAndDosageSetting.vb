Option Explicit On

Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class emr_ipprescriptions_aspx
    Inherits Global.EMR_IPPrescriptions

    ''' <summary>
    ''' Builds the server control tree for a fixed-position dosage time-table panel on the
    ''' prescription page, along with a handful of standalone hidden flags and hidden buttons. The
    ''' outer div holds a hidden field, an UpdatePanel and an add button. The UpdatePanel's content
    ''' template creates an insulin-dosage text area and the Rptr_TimeTable repeater. Per-row
    ''' template builders bind hidden inputs, a literal and a time text box to columns of each
    ''' repeater data item. Top-level builders store their control in a page field before returning
    ''' it, so code-behind can reach the control. Controls created per row are reachable only
    ''' through their RepeaterItem.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRptr_TimeTable() As Repeater
        ' Assigning the page field before any templates run means the field refers to this
        ' instance from the moment the panel's content template is instantiated.
        Dim ctrl As New Repeater()
        Rptr_TimeTable = ctrl
        ' Setting TemplateControl ties the repeater to this page, so events wired inside its
        ' templates resolve against the page.
        ctrl.TemplateControl = Me
        ' Each template is only a delegate wrapper; the builder method runs once per header, item
        ' or footer when the repeater data-binds or recreates its items, not here.
        ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control335))
        ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control336))
        ctrl.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control340))
        ' The repeater is a naming container, so controls in every item get this ID as a prefix
        ' and can share IDs such as hdnFreqId across rows.
        ctrl.ID = "Rptr_TimeTable"
        Return ctrl
    End Function

    ''' <summary>
    ''' Content template for UpdatePanel1: a text area and the repeater separated by whitespace
    ''' literals, added in this order so they render in this order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control334(ByVal container As Control)
        Dim insulinDosage As HtmlTextArea
        Dim timeTable As Repeater
        ' Adding children through IParserAccessor appends them to the container's Controls
        ' collection in the order the calls are made.
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                             "))
        ' The text area builder sets the page field for the text area, just as the repeater
        ' builder below sets Rptr_TimeTable.
        insulinDosage = __BuildControltxtInsulinDosage()
        parser.AddParsedSubObject(insulinDosage)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        timeTable = __BuildControlRptr_TimeTable()
        parser.AddParsedSubObject(timeTable)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
    End Sub

    ''' <summary>
    ''' Creates the partial-update region that wraps the text area and repeater; postbacks raised by
    ''' controls inside it can refresh only this region.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlUpdatePanel1() As UpdatePanel
        Dim ctrl As New UpdatePanel()
        UpdatePanel1 = ctrl
        ' The content is built only when the panel instantiates its template, so Rptr_TimeTable
        ' and the text area field stay Nothing until then.
        ctrl.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control334))
        ctrl.ID = "UpdatePanel1"
        Return ctrl
    End Function

    ''' <summary>
    ''' Button in the panel footer; this method attaches no click handler, so any server reaction
    ''' must be wired elsewhere.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnInsertInsulinFreq() As ImageButton
        Dim ctrl As New ImageButton()
        btnInsertInsulinFreq = ctrl
        ' The theme's stylesheet skin is applied first, so the ImageUrl, CssClass and ToolTip set
        ' after it take precedence over skin values.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ImageUrl = "../Img/Approved.png"
        ctrl.CssClass = "NewButton"
        ctrl.ID = "btnInsertInsulinFreq"
        ctrl.ToolTip = "AddDosage"
        Return ctrl
    End Function

    ''' <summary>
    ''' Assembles the popup container: a hidden field, a block of static markup, the UpdatePanel,
    ''' and then a grey footer strip holding the insert button.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDiv_DosageTimeTable() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        Div_DosageTimeTable = ctrl
        ctrl.ID = "Div_DosageTimeTable"
        ' Attributes written through IAttributeAccessor are emitted verbatim, so the class list
        ' and inline style reach the browser unchanged.
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "LGShadow LGBorder Div_DosageTimeTable")
        ' position: fixed with percentage offsets keeps the 300px-wide box at the same viewport
        ' spot while the page scrolls.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "position: fixed; top: 18%; left: 30%;width:300px;")
        Dim freqSet As HtmlInputHidden
        Dim panel As UpdatePanel
        Dim insertButton As ImageButton
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        ' The hidden field is placed outside the UpdatePanel, so a partial update of the panel
        ' does not re-render its value.
        freqSet = __BuildControlhdnFreqset()
        parser.AddParsedSubObject(freqSet)
        ' Emits a stretch of static markup held in the page's resource block rather than in a
        ' string literal; the numbers locate that stretch and must match the resource.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(19783, 645, True))
        panel = __BuildControlUpdatePanel1()
        parser.AddParsedSubObject(panel)
        ' Opens the footer div here and closes it in the literal after the button, so the two
        ' literals must be edited together to keep the markup balanced.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <div style=""text-align: right;background-color: #f1f1f1;box-sizing: border-box;bottom: 0px;width: 100%;padding:5px;"">" & vbCrLf & "                                "))
        insertButton = __BuildControlbtnInsertInsulinFreq()
        parser.AddParsedSubObject(insertButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </div>" & vbCrLf & "                    "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Plain HTML button with type=button, so clicking it never submits the form by itself; it is
    ''' rendered but hidden by display: none.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnClockImage() As HtmlInputButton
        Dim ctrl As New HtmlInputButton()
        btnClockImage = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btnClockImage"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden input that starts with the value "N" on first render; after a postback it carries
    ''' whatever value the browser submitted.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnChangeFreq() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdnChangeFreq = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ' The initial value is set before the ID, which is harmless; ViewState tracking for a
        ' dynamically built control starts only when it joins the page.
        ctrl.Value = "N"
        ctrl.ID = "hdnChangeFreq"
        Return ctrl
    End Function

    ''' <summary>
    ''' Same pattern as hdnChangeFreq: a hidden input initialised to "N".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnFocus() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdnFocus = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.Value = "N"
        ctrl.ID = "hdnFocus"
        Return ctrl
    End Function

    ''' <summary>
    ''' Another hidden type=button input; no server handler is attached by this method.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnIVFluid() As HtmlInputButton
        Dim ctrl As New HtmlInputButton()
        btnIVFluid = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btnIVFluid"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden flag input initialised to "N", like hdnChangeFreq and hdnFocus.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhidfreqsubdetl() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hidfreqsubdetl = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.Value = "N"
        ctrl.ID = "hidfreqsubdetl"
        Return ctrl
    End Function

    ''' <summary>
    ''' A WebForms Button, unlike the HtmlInputButtons above, so it submits the form when clicked;
    ''' it is styled invisible but still rendered.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnMultiFreqImage() As Button
        Dim ctrl As New Button()
        btnMultiFreqImage = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ' The inline style is set through the attribute collection, so it is rendered as given
        ' rather than merged into the control's Style property.
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "display: none;")
        ctrl.ID = "btnMultiFreqImage"
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden flag input; here the value "N" is assigned after the ID, which makes no difference to
    ''' the rendered output.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhidImageclick() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hidImageclick = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidImageclick"
        ctrl.Value = "N"
        Return ctrl
    End Function

    ''' <summary>
    ''' Header cell for a description column, built as a server-side th; display:none hides it, but
    ''' it is still rendered and so stays addressable by its ID.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control346() As HtmlTableCell
        Dim ctrl As New HtmlTableCell("th")
        ctrl.TemplateControl = Me
        ' Its matching body cell, tddesc, is also display:none, which keeps header and rows
        ' aligned to the same hidden column.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 5%;display:none;")
        ctrl.Align = "left"
        ctrl.ID = "hdrDescription"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Description" & vbCrLf & "                                            "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Template body that writes stored markup, then the hidden description header cell, then
    ''' closes the header row with &lt;/tr&gt;.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control345(ByVal container As Control)
        Dim descriptionHeader As HtmlTableCell
        Dim parser As IParserAccessor = container
        ' Resource-based literal, as in the popup builder; the offset and length select the static
        ' markup placed ahead of the description header.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20428, 583, True))
        descriptionHeader = __BuildControl__control346()
        parser.AddParsedSubObject(descriptionHeader)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </tr>" & vbCrLf & "                                "))
    End Sub

    ''' <summary>
    ''' Per-row hidden input; its value comes from the data item only when DataBind runs on the row,
    ''' through the handler wired below.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control348() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnFreqId"
        ' The DataBinding event fires during the repeater's DataBind for each item, after the
        ' item's DataItem has been set.
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control348
        Return ctrl
    End Function

    ''' <summary>
    ''' BindingContainer is the RepeaterItem that owns this input, so each row reads its own data
    ''' item.
    ''' </summary>
    Public Sub __DataBinding__control348(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        ' CType throws InvalidCastException if this input is ever placed outside a repeater item
        ' template.
        Dim container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        ' DataItem is typed Object, so the ("FreqId") lookup is late-bound; a missing column fails
        ' at run time, while a DBNull or Nothing value yields an empty string.
        target.Value = System.Convert.ToString(container.DataItem("FreqId"), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control349() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnFreqName"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control349
        Return ctrl
    End Function

    ''' <summary>
    ''' Same binding pattern as hdnFreqId, reading the FreqName column.
    ''' </summary>
    Public Sub __DataBinding__control349(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Value = System.Convert.ToString(container.DataItem("FreqName"), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control350() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnItemCode"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control350
        Return ctrl
    End Function

    ''' <summary>
    ''' Binds the ItemCode column into the row's hidden input.
    ''' </summary>
    Public Sub __DataBinding__control350(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Value = System.Convert.ToString(container.DataItem("ItemCode"), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control351() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnFMNTime"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control351
        Return ctrl
    End Function

    ''' <summary>
    ''' Binds the FMNTime column into the row's hidden input.
    ''' </summary>
    Public Sub __DataBinding__control351(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Value = System.Convert.ToString(container.DataItem("FMNTime"), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control352() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnFreqCode"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control352
        Return ctrl
    End Function

    ''' <summary>
    ''' Binds the FreqCode column into the row's hidden input.
    ''' </summary>
    Public Sub __DataBinding__control352(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Value = System.Convert.ToString(container.DataItem("FreqCode"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Literal whose visible text is filled per row; it renders the frequency name between two
    ''' whitespace strings.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control353() As DataBoundLiteralControl
        ' The arguments mean two static strings and one data-bound string; output is static 0,
        ' bound 0, static 1, so "OD" renders as newline+spaces, "OD", newline+spaces.
        Dim ctrl As New DataBoundLiteralControl(2, 1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                            ")
        ctrl.SetStaticString(1, vbCrLf & "                                            ")
        AddHandler ctrl.DataBinding, AddressOf __DataBind__control353
        Return ctrl
    End Function

    Public Sub __DataBind__control353(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        ' FreqName is written both here as visible text and into hdnFreqName, so the row shows the
        ' name and also posts it back.
        target.SetDataBoundString(0, System.Convert.ToString(container.DataItem("FreqName"), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control354() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnAutoTimeChange"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control354
        Return ctrl
    End Function

    ''' <summary>
    ''' Binds the AutoTimeChange column into the row's hidden input.
    ''' </summary>
    Public Sub __DataBinding__control354(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Value = System.Convert.ToString(container.DataItem("AutoTimeChange"), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control355() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnQty"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control355
        Return ctrl
    End Function

    ''' <summary>
    ''' Binds the lowercase "qty" column; the lookup name must match the data source's column name.
    ''' </summary>
    Public Sub __DataBinding__control355(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Value = System.Convert.ToString(container.DataItem("qty"), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control356() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnMultiFreq"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control356
        Return ctrl
    End Function

    ''' <summary>
    ''' Binds the MultiFreq column into the row's hidden input.
    ''' </summary>
    Public Sub __DataBinding__control356(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Value = System.Convert.ToString(container.DataItem("MultiFreq"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Editable time box for each row; its text and enabled state are both set from the data item.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control357() As TextBox
        Dim ctrl As New TextBox()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "txtFreqTime"
        ctrl.CssClass = "ClsTextWidth"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control357
        Return ctrl
    End Function

    ''' <summary>
    ''' Runs per row during DataBind and overwrites any text posted earlier, so rebinding after user
    ''' edits discards those edits.
    ''' </summary>
    Public Sub __DataBinding__control357(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As TextBox = CType(sender, TextBox)
        Dim container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Text = System.Convert.ToString(container.DataItem("FreqTime"), CultureInfo.CurrentCulture)
        ' CBool accepts Boolean, numeric or "True"/"False" values; 0 or False disables the box,
        ' and a DBNull EditReq throws InvalidCastException.
        target.Enabled = CBool(container.DataItem("EditReq"))
    End Sub

    ''' <summary>
    ''' Description drop-down in the row; no items are added here, so its list must be filled
    ''' separately.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control359() As DropDownList
        Dim ctrl As New DropDownList()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlDosgDescription"
        ' AutoPostBack submits on every selection change; inside an UpdatePanel this becomes a
        ' partial postback that raises the handler below.
        ctrl.AutoPostBack = True
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 126px;")
        ' The handler is the page method ddlDosgDescription_OnSelectedIndexChanged; the sender
        ' identifies which row's list changed.
        AddHandler ctrl.SelectedIndexChanged, AddressOf ddlDosgDescription_OnSelectedIndexChanged
        Return ctrl
    End Function

    ''' <summary>
    ''' Table cell wrapping the description drop-down, hidden with display:none to match the hidden
    ''' hdrDescription header.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control358() As HtmlTableCell
        Dim ctrl As New HtmlTableCell("td")
        ctrl.TemplateControl = Me
        ctrl.ID = "tddesc"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display:none;")
        Dim descriptionList As DropDownList
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        descriptionList = __BuildControl__control359()
        parser.AddParsedSubObject(descriptionList)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        Return ctrl
    End Function

    ''' <summary>
    ''' One table row per data item: the first cell holds the hidden fields and the name literal,
    ''' the second holds the time box, and the third is the hidden description cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control347(ByVal container As Control)
        Dim freqId As HtmlInputHidden
        Dim freqTime As TextBox
        Dim descriptionCell As HtmlTableCell
        Dim freqName, itemCode, fmnTime, freqCode As HtmlInputHidden
        Dim freqNameLiteral As DataBoundLiteralControl
        Dim autoTimeChange, qty, multiFreq As HtmlInputHidden
        Dim parser As IParserAccessor = container
        ' The literals open <tr><td> here, and later literals close them, so the HTML structure is
        ' spread across several strings that must stay consistent.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            "))
        freqId = __BuildControl__control348()
        parser.AddParsedSubObject(freqId)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        freqName = __BuildControl__control349()
        parser.AddParsedSubObject(freqName)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        itemCode = __BuildControl__control350()
        parser.AddParsedSubObject(itemCode)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        fmnTime = __BuildControl__control351()
        parser.AddParsedSubObject(fmnTime)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        freqCode = __BuildControl__control352()
        parser.AddParsedSubObject(freqCode)
        ' The name literal follows hdnFreqCode with no whitespace literal between them, so the
        ' name text sits directly after that hidden input in the output.
        freqNameLiteral = __BuildControl__control353()
        parser.AddParsedSubObject(freqNameLiteral)
        autoTimeChange = __BuildControl__control354()
        parser.AddParsedSubObject(autoTimeChange)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        qty = __BuildControl__control355()
        parser.AddParsedSubObject(qty)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        multiFreq = __BuildControl__control356()
        parser.AddParsedSubObject(multiFreq)
        ' Closes the first cell and opens the second, so the time box lands in its own column.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            "))
        freqTime = __BuildControl__control357()
        parser.AddParsedSubObject(freqTime)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        "))
        descriptionCell = __BuildControl__control358()
        parser.AddParsedSubObject(descriptionCell)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </tr>" & vbCrLf & "                                "))
    End Sub

    ''' <summary>
    ''' Add button for a dosage time; it carries a CommandName instead of a click handler.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control361() As ImageButton
        Dim ctrl As New ImageButton()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ImageUrl = "../Img/Approved.png"
        ' Inside a Repeater the click bubbles up as an ItemCommand whose CommandName is
        ' "btnAddDosage", which the repeater's handler can test for.
        ctrl.CommandName = "btnAddDosage"
        ctrl.CssClass = "NewButton"
        ctrl.ID = "btnAddDosage"
        ctrl.ToolTip = "AddTime"
        Return ctrl
    End Function

    ''' <summary>
    ''' Closing template: stored markup, the add-time button, then the literal that closes the div,
    ''' cell, row and table opened earlier.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control360(ByVal container As Control)
        Dim addDosage As ImageButton
        Dim parser As IParserAccessor = container
        ' Resource-based static markup placed before the button; its offset and length must match
        ' the page resource.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(21011, 306, True))
        addDosage = __BuildControl__control361()
        parser.AddParsedSubObject(addDosage)
        ' These closing tags balance markup opened by other templates, so changing the table
        ' layout means editing this literal as well.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </div>" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                    </table>" & vbCrLf & "                                "))
    End Sub

End Class
End Namespace
