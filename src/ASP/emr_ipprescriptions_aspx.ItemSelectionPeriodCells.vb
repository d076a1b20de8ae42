Option Explicit On

Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class emr_ipprescriptions_aspx
    Inherits Global.EMR_IPPrescriptions

    ''' <summary>
    ''' Sets the time input from the Time column and disables it when either Billed or DrugMarked is
    ''' non-zero. For example, Billed = 0 and DrugMarked = 1 gives 0 Or 1, so the input is disabled.
    ''' Browsers do not submit disabled form fields, so such rows post no time value.
    ''' </summary>
    Public Sub __DataBinding__control92(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputText = CType(sender, HtmlInputText)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("Time"), CultureInfo.CurrentCulture)
        ' Or does not short-circuit, so both columns are read and compared on every bind. The same
        ' rule is repeated for the remarks, period, period-type and quantity controls below.
        target.Disabled = IIf(container.DataItem("Billed") <> 0 Or container.DataItem("DrugMarked") <> 0, True, False)
    End Sub

    ''' <summary>
    ''' Builds the tdItemTime cell. It holds the read-only time label followed by the editable time
    ''' input, both bound to the same Time value. Either one can be shown without rebinding. NoWrap
    ''' keeps the two on a single line.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control90() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.TemplateControl = Me
        cell.ID = "tdItemTime"
        CType(cell, IAttributeAccessor).SetAttribute("class", "clsFirstDose")
        cell.NoWrap = True
        Dim timeLiteral As DataBoundLiteralControl
        Dim timeInput As HtmlInputText
        Dim parser As IParserAccessor = cell
        timeLiteral = __BuildControl__control91()
        parser.AddParsedSubObject(timeLiteral)
        timeInput = __BuildControl__control92()
        parser.AddParsedSubObject(timeInput)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Return cell
    End Function

    ''' <summary>
    ''' Unlike the other cells, the remarks &lt;td&gt; is plain markup inside this literal's first
    ''' static string rather than a server control. It has no ID and cannot be found with
    ''' FindControl.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control93() As DataBoundLiteralControl
        Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
        literal.SetStaticString(0, vbCrLf & "                                            <td style=""word-break: break-word; white-space: normal;"">" & vbCrLf & "                                                <label class=""ClsNotEdit"" >")
        literal.SetStaticString(1, "</label>" & vbCrLf & "                                                ")
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control93
        Return literal
    End Function

    ''' <summary>
    ''' Puts the HTML-encoded Remarks text inside the read-only label that the static strings open
    ''' and close.
    ''' </summary>
    Public Sub __DataBind__control93(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, RepeaterItem)
        target.SetDataBoundString(0, HttpUtility.HtmlEncode(Convert.ToString(container.DataItem("Remarks"), CultureInfo.CurrentCulture)))
    End Sub

    ''' <summary>
    ''' Editable remarks input. __DataBinding__control94 gives it the same value as the label.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control94() As HtmlInputText
        Dim remarksInput As HtmlInputText = New HtmlInputText()
        CType(remarksInput, IAttributeAccessor).SetAttribute("type", "text")
        remarksInput.ID = "txtItemRemarks"
        CType(remarksInput, IAttributeAccessor).SetAttribute("class", "ClsEdit")
        CType(remarksInput, IAttributeAccessor).SetAttribute("style", "width:92%;")
        AddHandler remarksInput.DataBinding, AddressOf Me.__DataBinding__control94
        Return remarksInput
    End Function

    ''' <summary>
    ''' Fills the remarks input and disables it under the same Billed/DrugMarked rule as the time
    ''' input.
    ''' </summary>
    Public Sub __DataBinding__control94(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputText = CType(sender, HtmlInputText)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("Remarks"), CultureInfo.CurrentCulture)
        target.Disabled = IIf(container.DataItem("Billed") <> 0 Or container.DataItem("DrugMarked") <> 0, True, False)
    End Sub

    ''' <summary>
    ''' A literal with 3 static strings and 2 bound slots renders static0, Period, static1,
    ''' PeriodTypeDesc, static2. Because static1 is empty, the two values are joined with no space.
    ''' For example, Period 5 and PeriodTypeDesc "Days" render &lt;label
    ''' class="ClsNotEdit"&gt;5Days&lt;/label&gt;.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control96() As DataBoundLiteralControl
        Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(3, 2)
        literal.SetStaticString(0, vbCrLf & "                                                <label class=""ClsNotEdit"" >")
        literal.SetStaticString(1, "")
        literal.SetStaticString(2, "</label>" & vbCrLf & "                                                ")
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control96
        Return literal
    End Function

    ''' <summary>
    ''' Both bound values are HTML-encoded separately before they are placed into the label.
    ''' </summary>
    Public Sub __DataBind__control96(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, RepeaterItem)
        target.SetDataBoundString(0, HttpUtility.HtmlEncode(Convert.ToString(container.DataItem("Period"), CultureInfo.CurrentCulture)))
        target.SetDataBoundString(1, HttpUtility.HtmlEncode(Convert.ToString(container.DataItem("PeriodTypeDesc"), CultureInfo.CurrentCulture)))
    End Sub

    ''' <summary>
    ''' Narrow, right-aligned input for the period number. It shares the tdItemPeriod cell with the
    ''' period-type dropdown.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control97() As HtmlInputText
        Dim periodInput As HtmlInputText = New HtmlInputText()
        CType(periodInput, IAttributeAccessor).SetAttribute("type", "text")
        CType(periodInput, IAttributeAccessor).SetAttribute("class", "ClsEdit")
        periodInput.ID = "txtItemPeriod"
        CType(periodInput, IAttributeAccessor).SetAttribute("style", "width:23%;text-align:right;")
        AddHandler periodInput.DataBinding, AddressOf Me.__DataBinding__control97
        Return periodInput
    End Function

    ''' <summary>
    ''' The input holds only the Period number. The period type is not stored in this input; it is
    ''' shown in the label and chosen through cmbItemPeriod.
    ''' </summary>
    Public Sub __DataBinding__control97(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputText = CType(sender, HtmlInputText)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("Period"), CultureInfo.CurrentCulture)
        target.Disabled = IIf(container.DataItem("Billed") <> 0 Or container.DataItem("DrugMarked") <> 0, True, False)
    End Sub

    ''' <summary>
    ''' Option values are single letters: H, D, W and M. Code reading cmbItemPeriod on postback sees
    ''' these letters, not the display texts.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control99() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "H"
        item.Text = "Hours"
        Return item
    End Function

    ''' <summary>
    ''' Days is the only option marked Selected, so it is the default for every row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control100() As ListItem
        Dim item As ListItem = New ListItem()
        item.Selected = True
        item.Value = "D"
        item.Text = "Days"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control101() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "W"
        item.Text = "Weeks"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control102() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "M"
        item.Text = "Months"
        Return item
    End Function

    ''' <summary>
    ''' Builds the cmbItemPeriod dropdown. The four options are added in the order Hours, Days,
    ''' Weeks, Months, which is also their order on the page. Name is set explicitly alongside ID.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control98() As HtmlSelect
        Dim sel As HtmlSelect = New HtmlSelect()
        CType(sel, IAttributeAccessor).SetAttribute("class", "ClsEdit")
        sel.ID = "cmbItemPeriod"
        sel.Name = "cmbItemPeriod"
        CType(sel, IAttributeAccessor).SetAttribute("style", "width: 65%;")
        AddHandler sel.DataBinding, AddressOf Me.__DataBinding__control98
        Dim hoursItem As ListItem = __BuildControl__control99()
        Dim daysItem, weeksItem, monthsItem As ListItem
        Dim parser As IParserAccessor = sel
        parser.AddParsedSubObject(hoursItem)
        daysItem = __BuildControl__control100()
        parser.AddParsedSubObject(daysItem)
        weeksItem = __BuildControl__control101()
        parser.AddParsedSubObject(weeksItem)
        monthsItem = __BuildControl__control102()
        parser.AddParsedSubObject(monthsItem)
        Return sel
    End Function

    ''' <summary>
    ''' Only sets Disabled from Billed and DrugMarked. It selects no option, so each row's dropdown
    ''' keeps Days selected regardless of the row's PeriodTypeDesc.
    ''' </summary>
    Public Sub __DataBinding__control98(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlSelect = CType(sender, HtmlSelect)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Disabled = IIf(container.DataItem("Billed") <> 0 Or container.DataItem("DrugMarked") <> 0, True, False)
    End Sub

    ''' <summary>
    ''' Builds the tdItemPeriod cell. It holds the read-only period label, the period input, a
    ''' blank-line literal, and the period-type dropdown.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control95() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.TemplateControl = Me
        cell.ID = "tdItemPeriod"
        CType(cell, IAttributeAccessor).SetAttribute("class", "clsContinuePresc")
        cell.NoWrap = True
        Dim periodLiteral As DataBoundLiteralControl
        Dim periodInput As HtmlInputText
        Dim periodSelect As HtmlSelect
        Dim parser As IParserAccessor = cell
        periodLiteral = __BuildControl__control96()
        parser.AddParsedSubObject(periodLiteral)
        periodInput = __BuildControl__control97()
        parser.AddParsedSubObject(periodInput)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                "))
        periodSelect = __BuildControl__control98()
        parser.AddParsedSubObject(periodSelect)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Return cell
    End Function

    ''' <summary>
    ''' IP-Pres is the only type option marked Selected, making it the default for each row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control105() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "IP-Pres"
        item.Selected = True
        item.Text = "IP-Pres"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control106() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "Pre-Op"
        item.Text = "Pre-Op"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control107() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "Peri-Op"
        item.Text = "Peri-Op"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control108() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "Post-Op"
        item.Text = "Post-Op"
        Return item
    End Function

    ''' <summary>
    ''' Builds the cmbType dropdown. It attaches no DataBinding handler, so unlike the other inputs
    ''' it is never disabled or preset from the row data here.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control104() As HtmlSelect
        Dim sel As HtmlSelect = New HtmlSelect()
        CType(sel, IAttributeAccessor).SetAttribute("class", "clsCmbpresctype ClsEdit")
        sel.ID = "cmbType"
        sel.Name = "cmbType"
        CType(sel, IAttributeAccessor).SetAttribute("style", "width: 98%;")
        Dim ipPresItem As ListItem = __BuildControl__control105()
        Dim preOpItem, periOpItem, postOpItem As ListItem
        Dim parser As IParserAccessor = sel
        parser.AddParsedSubObject(ipPresItem)
        preOpItem = __BuildControl__control106()
        parser.AddParsedSubObject(preOpItem)
        periOpItem = __BuildControl__control107()
        parser.AddParsedSubObject(periOpItem)
        postOpItem = __BuildControl__control108()
        parser.AddParsedSubObject(postOpItem)
        Return sel
    End Function

    ''' <summary>
    ''' Builds the type cell. It has a class but no ID, so code must locate the dropdown through
    ''' cmbType rather than through the cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control103() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.TemplateControl = Me
        CType(cell, IAttributeAccessor).SetAttribute("class", "tdType")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 5%;")
        cell.NoWrap = True
        Dim typeSelect As HtmlSelect
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        typeSelect = __BuildControl__control104()
        parser.AddParsedSubObject(typeSelect)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Return cell
    End Function

    ''' <summary>
    ''' Read-only label for the row's total quantity, built with the same 2-static/1-bound layout as
    ''' the time label.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control110() As DataBoundLiteralControl
        Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
        literal.SetStaticString(0, vbCrLf & "                                                <label class=""ClsNotEdit"" >")
        literal.SetStaticString(1, "</label>" & vbCrLf & "                                                ")
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control110
        Return literal
    End Function

    ''' <summary>
    ''' Shows Total_Qty HTML-encoded; a DBNull gives an empty label.
    ''' </summary>
    Public Sub __DataBind__control110(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, RepeaterItem)
        target.SetDataBoundString(0, HttpUtility.HtmlEncode(Convert.ToString(container.DataItem("Total_Qty"), CultureInfo.CurrentCulture)))
    End Sub

    ''' <summary>
    ''' Editable total-quantity input, right-aligned, paired with the label above.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control111() As HtmlInputText
        Dim qtyInput As HtmlInputText = New HtmlInputText()
        CType(qtyInput, IAttributeAccessor).SetAttribute("type", "text")
        CType(qtyInput, IAttributeAccessor).SetAttribute("class", "ClsEdit")
        qtyInput.ID = "txtItemTotalQty"
        CType(qtyInput, IAttributeAccessor).SetAttribute("style", "width:80%;text-align:right;")
        AddHandler qtyInput.DataBinding, AddressOf Me.__DataBinding__control111
        Return qtyInput
    End Function

    ''' <summary>
    ''' Fills Total_Qty and disables the input under the shared Billed/DrugMarked rule.
    ''' </summary>
    Public Sub __DataBinding__control111(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputText = CType(sender, HtmlInputText)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("Total_Qty"), CultureInfo.CurrentCulture)
        target.Disabled = IIf(container.DataItem("Billed") <> 0 Or container.DataItem("DrugMarked") <> 0, True, False)
    End Sub

    ''' <summary>
    ''' Hidden input for GenericName. These hidden fields set no TemplateControl and carry values
    ''' for form posts only; nothing is displayed.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control112() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidGenericName"
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control112
        Return hidden
    End Function

    Public Sub __DataBinding__control112(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("GenericName"), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control113() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidMedicineName"
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control113
        Return hidden
    End Function

    ''' <summary>
    ''' Copies MedicineName into the hidden value; a DBNull becomes an empty string.
    ''' </summary>
    Public Sub __DataBinding__control113(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("MedicineName"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' The ID and the column key both use the spelling Catagory, and lookups must match it exactly.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control114() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidCatagory"
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control114
        Return hidden
    End Function

    Public Sub __DataBinding__control114(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("Catagory"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Hidden input carrying the row's Strength value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control115() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidStrength"
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control115
        Return hidden
    End Function

    Public Sub __DataBinding__control115(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("Strength"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' hidDosage reads the same Dosage column as hdnDosage in the saved-frequency rows, but it has
    ''' a different ID, so the two cannot be found under one name.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control116() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidDosage"
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control116
        Return hidden
    End Function

    Public Sub __DataBinding__control116(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("Dosage"), CultureInfo.CurrentCulture)
    End Sub
End Class
End Namespace
