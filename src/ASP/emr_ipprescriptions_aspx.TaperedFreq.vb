Option Explicit On

Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class emr_ipprescriptions_aspx
    Inherits Global.EMR_IPPrescriptions

    ''' <summary>
    ''' Builds the rptTaperedFreq Repeater and its rows, plus a page-level hidden flag. Each data
    ''' item gets an item row: a group of hidden inputs, dose, multi-dosage text, a frequency clock
    ''' button, a day count, a Hours/Days/Weeks/Months select and a delete button. The fields are
    ''' filled by DataBinding handlers that read named columns from the row's DataItem when DataBind
    ''' runs on the Repeater. The footer row has the matching entry controls, unbound and mostly
    ''' enabled, and an add button. The buttons' CommandName values reach the page's code through
    ''' the Repeater's ItemCommand event.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control288() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ' Links the control to this page, so paths such as image URLs resolve relative to the
        ' page's own folder rather than the container's.
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnVsnOrder"
        ' The value is left empty at build time and is set only when the row is data-bound; a row
        ' built from view state on postback is not bound again.
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control288
        Return ctrl
    End Function

    ''' <summary>
    ''' Runs once per item row during Repeater.DataBind. It finds the row's data through the
    ''' control's binding container and writes the Vsn_Order column into the hidden input.
    ''' </summary>
    Public Sub __DataBinding__control288(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        ' In the item template the binding container is the RepeaterItem, whose DataItem is the
        ' current row of the data source. The cast would fail if this handler were attached to a
        ' control outside a RepeaterItem.
        container = CType(target.BindingContainer, RepeaterItem)
        ' The lookup is late-bound on DataItem, so the column name is only checked at run time.
        ' Convert.ToString turns a null value into an empty string.
        target.Value = Convert.ToString(container.DataItem("Vsn_Order"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Dose box for an item row. It is rendered disabled, so the row is read-only unless client
    ''' script enables it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control289() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 30px;")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "Mandatory")
        ctrl.ID = "txtDose"
        ' The onkeypress handler returns the result of the client function numDotOnly; a false
        ' return from onkeypress cancels the key in the browser.
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return numDotOnly(event);")
        ' Browsers do not submit disabled inputs, so on postback the form carries no value for
        ' this box while it stays disabled.
        ctrl.Disabled = True
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control289
        Return ctrl
    End Function

    ''' <summary>
    ''' Copies the Dose column into the box. Formatting uses the current culture, so a decimal dose
    ''' of 1.5 shows as "1,5" under a culture whose decimal separator is a comma.
    ''' </summary>
    Public Sub __DataBinding__control289(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputText = CType(sender, HtmlInputText)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("Dose"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Multi-dosage description box for an item row. Like the dose box, it is disabled and has no
    ''' key filter.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control290() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 61px;")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "Mandatory")
        ctrl.ID = "txtMultiDosage"
        ctrl.Disabled = True
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control290
        Return ctrl
    End Function

    ''' <summary>
    ''' Binds the MutiDosageDesc column, spelled exactly as the data source must supply it, into the
    ''' description box.
    ''' </summary>
    Public Sub __DataBinding__control290(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputText = CType(sender, HtmlInputText)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("MutiDosageDesc"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Clock button for an item row. Clicking it raises a command named btnFrequency, which bubbles
    ''' from the RepeaterItem to the Repeater's ItemCommand.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control291() As ImageButton
        Dim ctrl As ImageButton = New ImageButton()
        ctrl.TemplateControl = Me
        ' The theme skin is applied before any other property is set, so every value assigned
        ' below overrides what the skin gives.
        ctrl.ApplyStyleSheetSkin(Me)
        ' The relative path is resolved against the page through TemplateControl, not against the
        ' Repeater.
        ctrl.ImageUrl = "../Img/alarm_clock.png"
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 11px; margin-top: 0px;float: right;")
        ctrl.CommandName = "btnFrequency"
        ctrl.CssClass = "NewButton"
        ctrl.ID = "ImgitemClock"
        ctrl.ToolTip = "Frequency"
        ' Sets the raw HTML disabled attribute, which disables the button in the browser even
        ' though the value is empty. The server-side Enabled property is left unchanged.
        CType(ctrl, IAttributeAccessor).SetAttribute("disabled", "")
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control291
        Return ctrl
    End Function

    ''' <summary>
    ''' Puts two data columns into the clock button's CommandArgument, so the ItemCommand code can
    ''' tell which frequency the row uses.
    ''' </summary>
    Public Sub __DataBinding__control291(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As ImageButton = CType(sender, ImageButton)
        container = CType(target.BindingContainer, RepeaterItem)
        ' The two columns are joined with a semicolon. For example, FreqCode "X" and FreqId 7 give
        ' "X;7", which the reader must split on ";" to recover both parts.
        target.CommandArgument = Convert.ToString(container.DataItem("FreqCode") & ";" & container.DataItem("FreqId"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Day count box for an item row. It accepts at most two characters, so the count ranges from 0
    ''' to 99, and like the other row inputs it is disabled.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control292() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtDosagedays"
        CType(ctrl, IAttributeAccessor).SetAttribute("spellcheck", "false")
        ctrl.ID = "txtDosagedays"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 20px; text-align: center")
        ' MaxLength limits typing in the browser only. It does not check a value bound from the
        ' Period column, so a longer stored value is still shown in full.
        ctrl.MaxLength = 2
        ' Keys go through the client function numOnly, and the key is dropped when the function
        ' returns false.
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "Mandatory")
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        ctrl.Disabled = True
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control292
        Return ctrl
    End Function

    ''' <summary>
    ''' Writes the Period column into the day count box, formatted with the current culture.
    ''' </summary>
    Public Sub __DataBinding__control292(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputText = CType(sender, HtmlInputText)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("Period"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Option with the value H, the first of the four options in the period select. The options are
    ''' built in the order Hours, Days, Weeks, Months.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control294() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "H"
        item.Text = "Hours"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control295() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "D"
        ' Days is the only preselected option, so a select with no other choice submits D.
        item.Selected = True
        item.Text = "Days"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control296() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "W"
        item.Text = "Weeks"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control297() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "M"
        item.Text = "Months"
        Return item
    End Function

    ''' <summary>
    ''' Period select for an item row. It is disabled and lists its four options in the order they
    ''' are added below.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control293() As HtmlSelect
        Dim ctrl As HtmlSelect = New HtmlSelect()
        ctrl.TemplateControl = Me
        ctrl.Name = "cmbDosagePeriod"
        ctrl.ID = "cmbDosagePeriod"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 70px;")
        ' Client code changetype runs with the select element whenever the user changes the
        ' option.
        CType(ctrl, IAttributeAccessor).SetAttribute("onchange", "changetype(this);")
        ctrl.Disabled = True
        ' Each option is added as a parsed child, so the H, D, W, M order here is the order of the
        ' rendered <option> elements.
        Dim hoursItem As ListItem = __BuildControl__control294()
        Dim daysItem, weeksItem, monthsItem As ListItem
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(hoursItem)
        daysItem = __BuildControl__control295()
        parser.AddParsedSubObject(daysItem)
        weeksItem = __BuildControl__control296()
        parser.AddParsedSubObject(weeksItem)
        monthsItem = __BuildControl__control297()
        parser.AddParsedSubObject(monthsItem)
        Return ctrl
    End Function

    ''' <summary>
    ''' Delete button for an item row. It raises the DeleteRow command with the row's ItemSlno as
    ''' argument.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control298() As ImageButton
        Dim ctrl As ImageButton = New ImageButton()
        ctrl.TemplateControl = Me
        ' As on the clock button, the skin is applied first so the explicit style, image and
        ' tooltip below win.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "imgMultiDosageDelete"
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "padding: 0px")
        ctrl.CssClass = "NewButton"
        ctrl.ImageUrl = "../Img/boxclose.png"
        ctrl.ToolTip = "Delete Row"
        ctrl.CommandName = "DeleteRow"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control298
        Return ctrl
    End Function

    ''' <summary>
    ''' Puts the row's ItemSlno into CommandArgument so the DeleteRow handler knows which row to
    ''' remove.
    ''' </summary>
    Public Sub __DataBinding__control298(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As ImageButton = CType(sender, ImageButton)
        container = CType(target.BindingContainer, RepeaterItem)
        target.CommandArgument = Convert.ToString(container.DataItem("ItemSlno"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Item template body, run once for each data item to fill a new RepeaterItem. It appends
    ''' markup literals and controls in render order, producing one &lt;tr class="TableData"&gt;
    ''' with seven cells.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control278(ByVal __ctrl As Control)
        Dim hidden279, hdnVsnOrderCtrl As HtmlInputHidden
        Dim txtDoseCtrl, txtMultiDosageCtrl As HtmlInputText
        Dim imgClockCtrl As ImageButton
        Dim txtDaysCtrl As HtmlInputText
        Dim cmbPeriodCtrl As HtmlSelect
        Dim imgDeleteCtrl As ImageButton
        Dim hidden280, hidden281, hidden282, hidden283, hidden284, hidden285, hidden286 As HtmlInputHidden
        Dim boundLiteral As DataBoundLiteralControl
        ' Children are added through IParserAccessor, just as parsed markup would be. Their order
        ' fixes both the HTML order and the index of each control in the row's Controls
        ' collection.
        Dim parser As IParserAccessor = __ctrl
        ' Opens the table row and its first cell. The matching closing tags are added by the last
        ' literal of this method, so the two must be changed together.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                <tr class=""TableData"">" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        ' The first cell holds the hidden inputs built by control279 to control286, then
        ' control287 and the hdnVsnOrder field, each with its own builder.
        hidden279 = __BuildControl__control279()
        parser.AddParsedSubObject(hidden279)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        hidden280 = __BuildControl__control280()
        parser.AddParsedSubObject(hidden280)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        hidden281 = __BuildControl__control281()
        parser.AddParsedSubObject(hidden281)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        hidden282 = __BuildControl__control282()
        parser.AddParsedSubObject(hidden282)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        hidden283 = __BuildControl__control283()
        parser.AddParsedSubObject(hidden283)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        hidden284 = __BuildControl__control284()
        parser.AddParsedSubObject(hidden284)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        hidden285 = __BuildControl__control285()
        parser.AddParsedSubObject(hidden285)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        hidden286 = __BuildControl__control286()
        parser.AddParsedSubObject(hidden286)
        ' This control goes straight after hidden286, with no whitespace literal between them, so
        ' nothing separates them in the HTML.
        boundLiteral = __BuildControl__control287()
        parser.AddParsedSubObject(boundLiteral)
        ' Because each RepeaterItem is a naming container, the same ID hdnVsnOrder in every row
        ' still gets a different UniqueID and client name.
        hdnVsnOrderCtrl = __BuildControl__control288()
        parser.AddParsedSubObject(hdnVsnOrderCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        txtDoseCtrl = __BuildControl__control289()
        parser.AddParsedSubObject(txtDoseCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        txtMultiDosageCtrl = __BuildControl__control290()
        parser.AddParsedSubObject(txtMultiDosageCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        imgClockCtrl = __BuildControl__control291()
        parser.AddParsedSubObject(imgClockCtrl)
        ' The day count and period cells carry the class clsContinuePresc, which lets CSS or
        ' script select those two columns together.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td class=""clsContinuePresc""> " & vbCrLf & "                                                        "))
        txtDaysCtrl = __BuildControl__control292()
        parser.AddParsedSubObject(txtDaysCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td class=""clsContinuePresc"">" & vbCrLf & "                                                        "))
        cmbPeriodCtrl = __BuildControl__control293()
        parser.AddParsedSubObject(cmbPeriodCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td nowrap>" & vbCrLf & "                                                        "))
        imgDeleteCtrl = __BuildControl__control298()
        parser.AddParsedSubObject(imgDeleteCtrl)
        ' Closes the last cell and the row. The text after </tr> only adds layout whitespace.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            "))
    End Sub

    ''' <summary>
    ''' Hidden input in the footer's first cell. Nothing here gives it a value, so it posts empty
    ''' unless client code sets it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control300() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidFootItemSlno"
        Return ctrl
    End Function

    ''' <summary>
    ''' Footer dose box. It has no key filter, starts at "1" and is disabled, so the browser does
    ''' not submit it while it stays disabled.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control301() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "Mandatory")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 30px;")
        ctrl.ID = "txtFooterDose"
        ' The fixed default of 1 is what the user sees, since the box is not bound to any data.
        ctrl.Value = "1"
        ctrl.Disabled = True
        Return ctrl
    End Function

    ''' <summary>
    ''' Footer multi-dosage box. Unlike the item row version, it is left enabled and has no data
    ''' binding.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control302() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "Mandatory")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 61px;")
        ctrl.ID = "txtFooterMultiDosage"
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden input that sits beside the footer multi-dosage box and holds a frequency code. It
    ''' starts empty, and no code here writes to it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control303() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidFooterfreqcode"
        Return ctrl
    End Function

    ''' <summary>
    ''' Companion hidden input for the frequency description. It also starts empty.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control304() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidFooterFreqDesc"
        Return ctrl
    End Function

    ''' <summary>
    ''' Footer clock button. It has no CommandName, so its click reaches ItemCommand with an empty
    ''' command name and cannot be told apart by name from other commandless buttons.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control305() As ImageButton
        Dim ctrl As ImageButton = New ImageButton()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ImageUrl = "../Img/alarm_clock.png"
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 11px; margin-top: 0px;float: right;")
        ctrl.CssClass = "NewButton"
        ctrl.ID = "ImgFooterClock"
        ctrl.ToolTip = "Frequency Time Setting"
        Return ctrl
    End Function

    ''' <summary>
    ''' Footer day count box. It keeps the item row's two-character limit and numOnly key filter,
    ''' but it is enabled.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control306() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtFooterDosagedays"
        CType(ctrl, IAttributeAccessor).SetAttribute("spellcheck", "false")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 20px; text-align: center")
        ctrl.MaxLength = 2
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "Mandatory")
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden input next to the footer day box. It starts empty.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control307() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidFooterDosagedays"
        Return ctrl
    End Function

    ''' <summary>
    ''' Footer period options use the same values and order as the item row: H, D, W, M, with Days
    ''' preselected.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control309() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "H"
        item.Text = "Hours"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control310() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "D"
        item.Selected = True
        item.Text = "Days"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control311() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "W"
        item.Text = "Weeks"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control312() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "M"
        item.Text = "Months"
        Return item
    End Function

    ''' <summary>
    ''' Footer period select. Unlike the item row version, it is enabled and has no onchange
    ''' handler.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control308() As HtmlSelect
        Dim ctrl As HtmlSelect = New HtmlSelect()
        ctrl.TemplateControl = Me
        ctrl.Name = "cmbFooterDosagePeriod"
        ' The server ID cmbPeriod differs from the name cmbFooterDosagePeriod set just above, so
        ' server code that finds this control with FindControl must use cmbPeriod.
        ctrl.ID = "cmbPeriod"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 70px;")
        Dim hoursItem As ListItem = __BuildControl__control309()
        Dim daysItem, weeksItem, monthsItem As ListItem
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(hoursItem)
        daysItem = __BuildControl__control310()
        parser.AddParsedSubObject(daysItem)
        weeksItem = __BuildControl__control311()
        parser.AddParsedSubObject(weeksItem)
        monthsItem = __BuildControl__control312()
        parser.AddParsedSubObject(monthsItem)
        Return ctrl
    End Function

    ''' <summary>
    ''' Add button in the footer. Its click raises a command named btnAddDosage with no
    ''' CommandArgument, so the handler has to read the footer inputs itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control313() As ImageButton
        Dim ctrl As ImageButton = New ImageButton()
        ctrl.TemplateControl = Me
        ' The skin is applied before the image, CSS class, style and tooltip, so those explicit
        ' values override the skin.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ImageUrl = "../Img/Approved.png"
        ctrl.CommandName = "btnAddDosage"
        ctrl.CssClass = "NewButton"
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "padding:3px;")
        ctrl.ID = "btnAddDosage"
        ctrl.ToolTip = "AddDosage"
        Return ctrl
    End Function

    ''' <summary>
    ''' Footer template body, run once when the Repeater creates its footer. It builds a single
    ''' &lt;tr class="TableFooter"&gt; whose cells line up with the item row's columns; the last
    ''' cell spans two columns and holds the add button.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control299(ByVal __ctrl As Control)
        Dim hidFootItemSlnoCtrl As HtmlInputHidden
        Dim btnAddDosageCtrl As ImageButton
        Dim txtFooterDoseCtrl, txtFooterMultiDosageCtrl As HtmlInputText
        Dim hidFreqCodeCtrl, hidFreqDescCtrl As HtmlInputHidden
        Dim imgFooterClockCtrl As ImageButton
        Dim txtFooterDaysCtrl As HtmlInputText
        Dim hidFooterDaysCtrl As HtmlInputHidden
        Dim cmbFooterPeriodCtrl As HtmlSelect
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                <tr class=""TableFooter"">" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        hidFootItemSlnoCtrl = __BuildControl__control300()
        parser.AddParsedSubObject(hidFootItemSlnoCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        txtFooterDoseCtrl = __BuildControl__control301()
        parser.AddParsedSubObject(txtFooterDoseCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        txtFooterMultiDosageCtrl = __BuildControl__control302()
        parser.AddParsedSubObject(txtFooterMultiDosageCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        hidFreqCodeCtrl = __BuildControl__control303()
        parser.AddParsedSubObject(hidFreqCodeCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        hidFreqDescCtrl = __BuildControl__control304()
        parser.AddParsedSubObject(hidFreqDescCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        "))
        imgFooterClockCtrl = __BuildControl__control305()
        parser.AddParsedSubObject(imgFooterClockCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td class=""clsContinuePresc"">" & vbCrLf & "                                                        "))
        txtFooterDaysCtrl = __BuildControl__control306()
        parser.AddParsedSubObject(txtFooterDaysCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        hidFooterDaysCtrl = __BuildControl__control307()
        parser.AddParsedSubObject(hidFooterDaysCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td class=""clsContinuePresc"">" & vbCrLf & "                                                        "))
        cmbFooterPeriodCtrl = __BuildControl__control308()
        parser.AddParsedSubObject(cmbFooterPeriodCtrl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td colspan=""2"">" & vbCrLf & "                                                        "))
        btnAddDosageCtrl = __BuildControl__control313()
        parser.AddParsedSubObject(btnAddDosageCtrl)
        ' Besides closing the footer row, this literal also closes the table, so the table element
        ' must have been opened earlier in the Repeater's output, before the items.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                                </table>" & vbCrLf & "                                            "))
    End Sub

    ''' <summary>
    ''' Creates the Repeater and wires its three templates. Each template is built from a method
    ''' that fills the container passed to it, once per instantiation.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlrptTaperedFreq() As Repeater
        Dim ctrl As Repeater = New Repeater()
        ' The page field is set right away, so page code can use rptTaperedFreq as soon as this
        ' control exists, before its templates are instantiated.
        rptTaperedFreq = ctrl
        ' The templates are only instantiated when the Repeater creates its items, for example on
        ' DataBind or when it rebuilds from view state.
        ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control277))
        ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control278))
        ctrl.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control299))
        ctrl.ID = "rptTaperedFreq"
        Return ctrl
    End Function

    ''' <summary>
    ''' Page-level hidden flag outside the Repeater. It starts as "Y", and the page field
    ''' hdnMultiFreqAdded points at this instance.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnMultiFreqAdded() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnMultiFreqAdded = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnMultiFreqAdded"
        ' "Y" is the initial value before any client or server code changes it. As an input value
        ' it travels with every postback.
        ctrl.Value = "Y"
        Return ctrl
    End Function
End Class
End Namespace
