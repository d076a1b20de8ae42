Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class emr_ipprescriptions_aspx
    Inherits Global.EMR_IPPrescriptions

    ''' <summary>
    ''' Builds the prescription page's toolbar buttons, the header row of the earlier-prescriptions
    ''' table, and the per-row data-bound literals that fill each repeater row. Each button builder
    ''' creates an HtmlButton and stores it in the page field. It then sets attributes through
    ''' IAttributeAccessor and adds its caption as a child literal. Header-cell builders return th
    ''' cells, and one method inserts them into a caller-supplied parent between blocks of resource
    ''' markup. Each row literal builder pairs with a DataBinding handler that reads columns from
    ''' the RepeaterItem's DataItem into numbered slots, which render interleaved with the literal's
    ''' static strings.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnDischargeMed() As HtmlButton
        Dim button As HtmlButton = New HtmlButton()
        ' Storing the new button in the page field gives the rest of the page typed access to it
        ' once the tree is built.
        btnDischargeMed = button
        ' Without type=button an HTML button inside a form acts as a submit button by default, so
        ' clicking it would post the page back.
        DirectCast(button, IAttributeAccessor).SetAttribute("type", "button")
        DirectCast(button, IAttributeAccessor).SetAttribute("title", "Discharge Medicines")
        button.ID = "btnDischargeMed"
        DirectCast(button, IAttributeAccessor).SetAttribute("class", "NewButton")
        ' nowrap, overflow hidden and ellipsis together keep the caption on one line at the fixed
        ' 14% width and cut long text short instead of widening the toolbar.
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "font-weight: 100; margin-top: 2px; line-height: 11px; margin-right: 3px;width: 14%; white-space: nowrap;text-overflow: ellipsis;overflow: hidden;")
        Dim parser As IParserAccessor = button
        ' The caption is added as a parsed child literal; the leading line break and spaces
        ' collapse in the browser, so only the words show.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        Discharge Medicines"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnPostOP() As HtmlButton
        ' Same pattern as the discharge button; only the field, ID, tooltip, width and caption
        ' differ.
        Dim button As HtmlButton = New HtmlButton()
        btnPostOP = button
        DirectCast(button, IAttributeAccessor).SetAttribute("type", "button")
        DirectCast(button, IAttributeAccessor).SetAttribute("title", "Post-Operative Medicines")
        button.ID = "btnPostOP"
        DirectCast(button, IAttributeAccessor).SetAttribute("class", "NewButton")
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "font-weight: 100; margin-top: 2px; line-height: 11px; margin-right: 3px;width: 14%; white-space: nowrap;text-overflow: ellipsis;overflow: hidden;")
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        Post-OP Medicines"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnEventHistory() As HtmlButton
        Dim button As HtmlButton = New HtmlButton()
        btnEventHistory = button
        DirectCast(button, IAttributeAccessor).SetAttribute("type", "button")
        DirectCast(button, IAttributeAccessor).SetAttribute("title", "Event History")
        button.ID = "btnEventHistory"
        DirectCast(button, IAttributeAccessor).SetAttribute("class", "NewButton")
        ' Event History is narrower than the other sized buttons, which take 12% to 15%.
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "font-weight: 100; margin-top: 2px; line-height: 11px; margin-right: 3px;width: 10%; white-space: nowrap;text-overflow: ellipsis;overflow: hidden;")
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        Event History"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnPrevious() As HtmlButton
        Dim button As HtmlButton = New HtmlButton()
        btnPrevious = button
        DirectCast(button, IAttributeAccessor).SetAttribute("type", "button")
        button.ID = "btnPrevious"
        DirectCast(button, IAttributeAccessor).SetAttribute("title", "Previous Prescriptions")
        DirectCast(button, IAttributeAccessor).SetAttribute("class", "NewButton")
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "font-weight: 100; margin-top: 2px; line-height: 11px; margin-right: 3px;width: 15%; white-space: nowrap;text-overflow: ellipsis;overflow: hidden;")
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        Previous Prescriptions"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnRepeatSelected() As HtmlButton
        Dim button As HtmlButton = New HtmlButton()
        btnRepeatSelected = button
        DirectCast(button, IAttributeAccessor).SetAttribute("type", "button")
        button.ID = "btnRepeatSelected"
        DirectCast(button, IAttributeAccessor).SetAttribute("title", "Repeat Selected")
        DirectCast(button, IAttributeAccessor).SetAttribute("class", "NewButton")
        ' The same visual rules as the other buttons, written in a different order within the
        ' style string, with a 12% width.
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "width:12%;white-space:nowrap;font-weight: 100; margin-top: 2px; line-height: 11px; margin-right: 3px;text-overflow: ellipsis;overflow: hidden;")
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        Repeat Selected"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnRepeatAll() As HtmlButton
        Dim button As HtmlButton = New HtmlButton()
        btnRepeatAll = button
        DirectCast(button, IAttributeAccessor).SetAttribute("type", "button")
        button.ID = "btnRepeatAll"
        DirectCast(button, IAttributeAccessor).SetAttribute("title", "Repeat All")
        DirectCast(button, IAttributeAccessor).SetAttribute("class", "NewButton")
        ' Repeat All is the only toolbar button here without a width, so it sizes to its caption
        ' under the same nowrap and ellipsis rules.
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "font-weight: 100; margin-top: 2px; line-height: 11px; margin-right: 3px;text-overflow: ellipsis;overflow: hidden;")
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        Repeat All"))
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control395() As HtmlTableCell
        ' Passing th to the constructor makes the cell render as a header cell instead of the
        ' default td.
        Dim cell As HtmlTableCell = New HtmlTableCell("th")
        cell.TemplateControl = Me
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "width: 6%")
        cell.Align = "left"
        cell.ID = "hdrprevStrength"
        ' NoWrap keeps the header text on one line within the 6% width.
        cell.NoWrap = True
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("Strength" & vbCrLf & "                                                "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control396() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("th")
        cell.TemplateControl = Me
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "width: 6%")
        cell.Align = "left"
        cell.NoWrap = True
        cell.ID = "hdrprevDosage"
        Dim parser As IParserAccessor = cell
        ' Unlike the plain Strength caption, the Dosage text sits inside a label that carries the
        ' lblDosageHead class.
        parser.AddParsedSubObject(New LiteralControl("<label class=""lblDosageHead"">Dosage</label>" & vbCrLf & "                                                "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control397() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("th")
        cell.TemplateControl = Me
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "width: 6%")
        cell.Align = "left"
        cell.NoWrap = True
        cell.ID = "hdrprevUOM"
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("<label class=""lblUOMHead"">UOM</label>" & vbCrLf & "                                                "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control398() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("th")
        cell.TemplateControl = Me
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "width: 5%")
        cell.Align = "left"
        cell.NoWrap = True
        cell.ID = "hdrprevPeriod"
        ' Period and Total Qty both carry clsContinuePresc, so a single class selector picks out
        ' both columns together.
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "clsContinuePresc")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("Period" & vbCrLf & "                                                "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control399() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("th")
        cell.TemplateControl = Me
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "width: 5%")
        ' Total Qty is the only right-aligned header built here; Time is centred and the rest are
        ' left-aligned.
        cell.Align = "right"
        cell.NoWrap = True
        cell.ID = "hdrPrevTotalQty"
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "clsContinuePresc")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("Total Qty" & vbCrLf & "                                                "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control400() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("th")
        cell.TemplateControl = Me
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "width: 5%")
        cell.Align = "center"
        cell.NoWrap = True
        cell.ID = "hdrPrevTime"
        ' The tooltip makes clear that the short Time heading means the first dose time.
        DirectCast(cell, IAttributeAccessor).SetAttribute("title", "First Dose Time")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("Time" & vbCrLf & "                                                "))
        Return cell
    End Function

    ''' <summary>
    ''' Fills the supplied container with the header row in this order: resource markup, then the
    ''' Strength, Dosage and UOM cells, more resource markup, then the Period, Total Qty and Time
    ''' cells, and closing resource markup. Children render in the order they are added, so the
    ''' sequence of AddParsedSubObject calls sets the column order, and moving a call moves its
    ''' column.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control394(ByVal __ctrl As Control)
        Dim strengthCell, dosageCell, uomCell, periodCell, totalQtyCell, timeCell As HtmlTableCell
        Dim parser As IParserAccessor = __ctrl
        ' The markup between cells is taken from the page's resource block instead of being
        ' written as string literals here.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(23128, 1063, True))
        strengthCell = __BuildControl__control395()
        parser.AddParsedSubObject(strengthCell)
        ' The whitespace literals between cells only keep the rendered source readable.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        dosageCell = __BuildControl__control396()
        parser.AddParsedSubObject(dosageCell)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        uomCell = __BuildControl__control397()
        parser.AddParsedSubObject(uomCell)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(24191, 513, True))
        periodCell = __BuildControl__control398()
        parser.AddParsedSubObject(periodCell)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        totalQtyCell = __BuildControl__control399()
        parser.AddParsedSubObject(totalQtyCell)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        timeCell = __BuildControl__control400()
        parser.AddParsedSubObject(timeCell)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(24704, 447, True))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control402() As DataBoundLiteralControl
        ' Six static strings and five bound slots. The control renders static 0, bound 0, static
        ' 1, bound 1 and so on, ending with static 5, so the static count must stay one more than
        ' the bound count.
        Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(6, 5)
        literal.TemplateControl = Me
        ' Static 0 ends inside the opening tr tag, so bound slot 0 must be attribute text such as
        ' a class, and static 1 closes the tag with '>'.
        literal.SetStaticString(0, vbCrLf & "                                        <tr ")
        literal.SetStaticString(1, ">" & vbCrLf & "                                            <td  align=""center"">" & vbCrLf & "                                                ")
        literal.SetStaticString(2, vbCrLf & "                                            </td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        literal.SetStaticString(3, vbCrLf & "                                            </td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                ")
        literal.SetStaticString(4, vbCrLf & "                                            </td>" & vbCrLf & "                                            <td   >")
        ' The last static string opens the tdVisitDate cell without closing it; the matching </td>
        ' appears in the last static string of the control405 literal.
        literal.SetStaticString(5, "</td>" & vbCrLf & "                                            <td id=""tdVisitDate"">" & vbCrLf & "                                                ")
        ' The slots are filled only during DataBinding, so they stay empty until the repeater
        ' binds its items.
        AddHandler literal.DataBinding, AddressOf __DataBind__control402
        Return literal
    End Function

    Public Sub __DataBind__control402(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        ' The sender's BindingContainer is the RepeaterItem for the row being bound, and its
        ' DataItem supplies every column read below.
        container = CType(target.BindingContainer, RepeaterItem)
        ' IMC_STATUS N with Status 1 gives no class. IMC_STATUS N with any other Status, such as 0
        ' or blank (Val gives 0), gives the strike-through class, and any other IMC_STATUS gives
        ' plain TableData. IIf evaluates both branches, so every named column must exist in each
        ' row. The result is not encoded because it is markup inside the tr tag.
        target.SetDataBoundString(0, Convert.ToString(IIf(container.DataItem("IMC_STATUS").ToString() = "N", IIf(Val(container.DataItem("Status").ToString()) = 1, "", "class='TableData ClsItemStrike'"), "class='TableData'"), CultureInfo.CurrentCulture))
        ' ItemIndex counts from zero, so the first row shows 1 and the fifth shows 5.
        target.SetDataBoundString(1, Convert.ToString(container.ItemIndex + 1, CultureInfo.CurrentCulture))
        ' Date, doctor and generic name are HTML-encoded because they land as text inside cells.
        target.SetDataBoundString(2, HttpUtility.HtmlEncode(Convert.ToString(container.DataItem("PrescDate"), CultureInfo.CurrentCulture)))
        target.SetDataBoundString(3, HttpUtility.HtmlEncode(Convert.ToString(container.DataItem("doctorname"), CultureInfo.CurrentCulture)))
        target.SetDataBoundString(4, HttpUtility.HtmlEncode(Convert.ToString(container.DataItem("GenericName"), CultureInfo.CurrentCulture)))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control404() As DataBoundLiteralControl
        ' Three bound slots: the medicine name as text, the discontinued date inside the img
        ' title, and the img's style attribute.
        Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(4, 3)
        literal.SetStaticString(0, vbCrLf & "                                                ")
        ' This string starts an img and opens its title attribute, so bound slot 1 ends up inside
        ' a quoted value and static 2 closes the quote.
        literal.SetStaticString(1, " <img id=""imgstatus"" alt="""" src=""../img/Stop_Hand_Octagon.png"" title=""Discontinued on  ")
        literal.SetStaticString(2, """  ")
        literal.SetStaticString(3, " />")
        AddHandler literal.DataBinding, AddressOf __DataBind__control404
        Return literal
    End Function

    Public Sub __DataBind__control404(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, RepeaterItem)
        target.SetDataBoundString(0, HttpUtility.HtmlEncode(Convert.ToString(container.DataItem("MedicineName"), CultureInfo.CurrentCulture)))
        ' Attribute encoding is used because the date is written inside the title's quotes; a
        ' DBNull date becomes an empty string through ToString.
        target.SetDataBoundString(1, HttpUtility.HtmlAttributeEncode(Convert.ToString(container.DataItem("IMD_DISCONTINUEDDATE").ToString(), CultureInfo.CurrentCulture)))
        ' Status 1 shows the stop icon inline. Any other value, including blank text that Val
        ' turns into 0, hides it. The style text is left unencoded because it is attribute markup.
        target.SetDataBoundString(2, Convert.ToString(IIf(Val(container.DataItem("Status").ToString()) = 1, "style='display:inline-block;'", "style='display:none;'"), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control403() As HtmlGenericControl
        ' Renders a label element with ID lblMedicine whose only content is the control404
        ' literal.
        Dim label As HtmlGenericControl = New HtmlGenericControl("label")
        label.TemplateControl = Me
        label.ID = "lblMedicine"
        Dim literal As DataBoundLiteralControl = __BuildControl__control404()
        Dim parser As IParserAccessor = label
        parser.AddParsedSubObject(literal)
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control405() As DataBoundLiteralControl
        Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(4, 3)
        literal.TemplateControl = Me
        ' Static 0 opens a reddish label that wraps long words. Statics 1 and 2 separate the three
        ' bound texts, and static 3 closes both the label and the table cell.
        literal.SetStaticString(0, vbCrLf & "                                                <label class=""lblIPdiscont"" style=""word-break: break-word;white-space: normal;color:#ab4f4f;"">" & vbCrLf & "                                                    ")
        literal.SetStaticString(1, " " & vbCrLf & "                                                    ")
        literal.SetStaticString(2, " " & vbCrLf & "                                                    ")
        literal.SetStaticString(3, " " & vbCrLf & "                                                </label>" & vbCrLf & "                                                " & vbCrLf & "                                            </td>" & vbCrLf & "                                            ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control405
        Return literal
    End Function

    Public Sub __DataBind__control405(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, RepeaterItem)
        ' The user name appears in parentheses only when it is non-empty and Status is 1; with
        ' Status 0 the slot is empty. VB And does not short-circuit, so both tests always run.
        target.SetDataBoundString(0, HttpUtility.HtmlEncode(Convert.ToString(IIf(container.DataItem("USERNAME").ToString() <> "" And Val(container.DataItem("Status").ToString()) = 1, "(" & container.DataItem("USERNAME").ToString() & ")", ""), CultureInfo.CurrentCulture)))
        ' Discontinued-by decides this slot. D with Status 1 gives '(by Doctor) (Discontinued
        ' reason : R)', N with Status 1 gives '(by Nurse) ', and anything else gives nothing.
        ' Nested IIf evaluates every branch, so IMC_DISCONTINUEDREASON is read even when it is not
        ' shown.
        target.SetDataBoundString(1, HttpUtility.HtmlEncode(Convert.ToString(IIf(container.DataItem("IMC_DISCONTINUEDBY").ToString() = "D" And Val(container.DataItem("Status").ToString()) = 1, "(by Doctor) (Discontinued reason : " & container.DataItem("IMC_DISCONTINUEDREASON").ToString() & ")", IIf(container.DataItem("IMC_DISCONTINUEDBY").ToString() = "N" And Val(container.DataItem("Status").ToString()) = 1, "(by Nurse) ", "")), CultureInfo.CurrentCulture)))
        ' For a nurse the reason goes in this slot instead, so N with reason R renders '(by
        ' Nurse)' then ' (Discontinued reason : R)' across slots 1 and 2. For a doctor, the reason
        ' appears only in slot 1.
        target.SetDataBoundString(2, HttpUtility.HtmlEncode(Convert.ToString(IIf(container.DataItem("IMC_DISCONTINUEDBY").ToString() = "N" And Val(container.DataItem("Status").ToString()) = 1, " (Discontinued reason : " & container.DataItem("IMC_DISCONTINUEDREASON").ToString() & ")", ""), CultureInfo.CurrentCulture)))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control407() As DataBoundLiteralControl
        ' One bound slot sits between two whitespace strings, so the cell holds only the encoded
        ' strength.
        Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
        literal.SetStaticString(0, vbCrLf & "                                                ")
        literal.SetStaticString(1, vbCrLf & "                                            ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control407
        Return literal
    End Function

    Public Sub __DataBind__control407(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, RepeaterItem)
        ' Convert.ToString turns a DBNull strength into an empty string before it is encoded.
        target.SetDataBoundString(0, HttpUtility.HtmlEncode(Convert.ToString(container.DataItem("Strength"), CultureInfo.CurrentCulture)))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control406() As HtmlTableCell
        ' A centred td cell with ID tdPrevStrength; each call builds a fresh control407 literal as
        ' its content.
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.TemplateControl = Me
        cell.Align = "center"
        cell.ID = "tdPrevStrength"
        Dim literal As DataBoundLiteralControl = __BuildControl__control407()
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(literal)
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control409() As DataBoundLiteralControl
        Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
        literal.SetStaticString(0, vbCrLf & "                                                ")
        literal.SetStaticString(1, vbCrLf & "                                            ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control409
        Return literal
    End Function

    Public Sub __DataBind__control409(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, RepeaterItem)
        ' A DBNull dosage gives an empty cell. Otherwise Val keeps the leading number, so '2.5'
        ' becomes 2.5, '10 mg' becomes 10, and non-numeric text becomes 0. Val always reads '.' as
        ' the decimal point, but the result is written in the current culture, so 2.5 can show as
        ' 2,5 where a comma is used.
        target.SetDataBoundString(0, Convert.ToString(IIf(IsDBNull(container.DataItem("Dosage")), "", Val(container.DataItem("Dosage").ToString())), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control408() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.TemplateControl = Me
        ' NoWrap keeps the dosage on one line; otherwise the cell mirrors the strength cell.
        cell.NoWrap = True
        cell.Align = "center"
        cell.ID = "tdprevDosage"
        Dim literal As DataBoundLiteralControl = __BuildControl__control409()
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(literal)
        Return cell
    End Function
End Class
End Namespace
