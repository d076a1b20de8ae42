Option Explicit On


Namespace ASP
Partial Public Class emr_ipprescriptions_aspx
    Inherits Global.EMR_IPPrescriptions

    ''' <summary>
    ''' Builds the server controls for the prescription page's dosage dialogs and its patient
    ''' preview area. Most builders create one control, set its page field when it has one, set its
    ''' attributes and return it for a parent builder to append. __BuildControldivTaperedFrequency
    ''' calls several of these builders in render order. __BuildControlrptChildTime hands three
    ''' template builders to a Repeater, so each data row becomes a table row of hidden fields and a
    ''' read-only time box, filled only when DataBind runs the DataBinding handlers that read named
    ''' columns from the row's DataItem. The preview labels and content divs start out holding only
    ''' whitespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlbtnMultyDosageOK() As System.Web.UI.HtmlControls.HtmlInputButton
        ' The field is assigned before any attribute is set, so page code that reads
        ' btnMultyDosageOK after the tree is built gets this same instance; the parent builder
        ' only appends the returned reference.
        Dim button As System.Web.UI.HtmlControls.HtmlInputButton = New System.Web.UI.HtmlControls.HtmlInputButton()
        Me.btnMultyDosageOK = button
        ' SetAttribute through IAttributeAccessor writes straight into the Attributes collection,
        ' so type, class and style render verbatim; type="button" means a click does nothing
        ' unless client script handles it, and it never submits the form by itself.
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("type", "button")
        button.ID = "btnMultyDosageOK"
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton")
        ' Value becomes the rendered value attribute, which the browser shows as the button
        ' caption.
        button.Value = "Add"
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 60px;")
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidDosageSave() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidDosageSave = hidden
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidDosageSave"
        ' Starts at "0" on every fresh build; on a postback the value the browser posted replaces
        ' it while post data is loaded, so "0" is only the first-request default.
        hidden.Value = "0"
        Return hidden
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlbtnMultiDosageClose() As System.Web.UI.HtmlControls.HtmlInputButton
        Dim button As System.Web.UI.HtmlControls.HtmlInputButton = New System.Web.UI.HtmlControls.HtmlInputButton()
        ' Same shape as the Add button: the field is set first, then the attributes, with
        ' type="button" so Close does not post the form.
        Me.btnMultiDosageClose = button
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("type", "button")
        button.ID = "btnMultiDosageClose"
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton")
        button.Value = "Close"
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 60px;")
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControldivTaperedFrequency() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.divTaperedFrequency = div
        div.TemplateControl = Me
        div.ID = "divTaperedFrequency"
        CType(div, System.Web.UI.IAttributeAccessor).SetAttribute("class", "LGShadow LGBorder")
        Dim taperedFreqRepeater As System.Web.UI.WebControls.Repeater
        Dim multiFreqAddedHidden As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim okButton As System.Web.UI.HtmlControls.HtmlInputButton
        Dim dosageSaveHidden As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim closeButton As System.Web.UI.HtmlControls.HtmlInputButton
        ' Children are appended through IParserAccessor in exactly the order they render, so
        ' moving a line here moves that element in the output HTML; literal markup chunks and
        ' server controls interleave to form the dialog.
        Dim parser As System.Web.UI.IParserAccessor = CType(div, System.Web.UI.IParserAccessor)
        ' The dialog's opening markup is a block read from the page's string resource rather than
        ' an inline string; the arguments locate that block in the resource and must stay paired
        ' with the resource built for this page.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10281, 750, True))
        ' The tapered-frequency repeater comes right after the opening markup, so its rows render
        ' inside whatever that markup opens.
        taperedFreqRepeater = Me.__BuildControlrptTaperedFreq()
        parser.AddParsedSubObject(taperedFreqRepeater)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        multiFreqAddedHidden = Me.__BuildControlhdnMultiFreqAdded()
        parser.AddParsedSubObject(multiFreqAddedHidden)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11031, 286, True))
        ' The Add button and the hidDosageSave field are appended back to back, so they render
        ' next to each other in the dialog's button area.
        okButton = Me.__BuildControlbtnMultyDosageOK()
        parser.AddParsedSubObject(okButton)
        dosageSaveHidden = Me.__BuildControlhidDosageSave()
        parser.AddParsedSubObject(dosageSaveHidden)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("                                                   " & vbCrLf & "                                            "))
        ' Close is the last server control; only the closing literal follows it.
        closeButton = Me.__BuildControlbtnMultiDosageClose()
        parser.AddParsedSubObject(closeButton)
        ' This literal emits two closing </div> tags inside this div's own content, so the
        ' matching opening tags must come from the earlier resource-based literals; editing one
        ' side alone leaves the HTML unbalanced.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("                                                   " & vbCrLf & "                                        </div>" & vbCrLf & "                                    </div>" & vbCrLf & "                                "))
        Return div
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlImageButton1() As System.Web.UI.WebControls.ImageButton
        Dim button As System.Web.UI.WebControls.ImageButton = New System.Web.UI.WebControls.ImageButton()
        Me.ImageButton1 = button
        button.TemplateControl = Me
        ' ApplyStyleSheetSkin runs before the properties below, so the page's stylesheet theme
        ' supplies defaults and every value set afterwards overrides it.
        button.ApplyStyleSheetSkin(Me)
        button.ImageUrl = "../Img/whiteclose.png"
        button.ID = "ImageButton1"
        button.ToolTip = "Close"
        ' Absolute positioning with right: 1px places the close image against the right edge of
        ' its nearest positioned ancestor, not of the button's normal flow position.
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; position: absolute; width: 19px; height: 22px; right: 1px;")
        Return button
    End Function

    ''' <summary>
    ''' Header template body: the repeater calls it once when it creates its header, and it adds
    ''' only static markup from the page resource, with no server controls or bindings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control314(ByVal __ctrl As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11317, 640, True))
    End Sub

    ''' <summary>
    ''' Per-row hidden field for the row's FreqId. The item template calls this builder once per
    ''' repeater item, so no page field is assigned; code finds an instance with
    ''' FindControl("hdnFreqId") on a RepeaterItem, whose naming container keeps the repeated ID
    ''' unique in the rendered page.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control316() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnFreqId"
        ' The value is left empty here and is filled only when DataBind reaches this control; if
        ' the repeater is never data bound, the field renders empty.
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control316
        Return hidden
    End Function

    ''' <summary>
    ''' Runs during DataBind for one row. BindingContainer is the enclosing RepeaterItem, so the
    ''' cast throws InvalidCastException if this control is ever placed outside a Repeater item.
    ''' DataItem("FreqId") is a late-bound default-property call, which compiles only because this
    ''' file does not turn Option Strict on; it works when the data item can be indexed by column
    ''' name, as a DataRowView can.
    ''' </summary>
    Public Sub __DataBinding__control316(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Convert.ToString turns a DBNull or Nothing column value into an empty string instead of
        ' failing, and it formats with the current culture: a FreqId of 12 becomes "12", while a
        ' fractional value would use the culture's decimal separator.
        target.Value = System.Convert.ToString(Container.DataItem("FreqId"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Hidden copy of the row's FreqName, bound the same way as hdnFreqId; the same column is also
    ''' shown as visible text by the literal from __BuildControl__control319.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control317() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnFreqName"
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control317
        Return hidden
    End Function

    ''' <summary>
    ''' Same lookup as the FreqId handler, but reads the FreqName column; with a DataRowView item, a
    ''' column name the table lacks throws instead of giving an empty value.
    ''' </summary>
    Public Sub __DataBinding__control317(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(Container.DataItem("FreqName"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Hidden ItemCode for each row, filled from the ItemCode column by the handler below.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control318() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnItemCode"
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control318
        Return hidden
    End Function

    ''' <summary>
    ''' Reads ItemCode through the same BindingContainer and late-bound DataItem path as the other
    ''' row handlers.
    ''' </summary>
    Public Sub __DataBinding__control318(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(Container.DataItem("ItemCode"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' A literal that mixes fixed and data-bound text. It is sized for two static strings and one
    ''' bound string, which render alternately as static 0, bound 0, static 1. Both static strings
    ''' are only a line break and indentation, so the visible output is the row's FreqName between
    ''' whitespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control319() As System.Web.UI.DataBoundLiteralControl
        Dim literal As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                                    ")
        literal.SetStaticString(1, vbCrLf & "                                                    ")
        ' The handler is named __DataBind rather than __DataBinding; AddHandler wires it by
        ' reference, so the different name has no effect on when it runs.
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control319
        Return literal
    End Function

    ''' <summary>
    ''' Fills bound slot 0, the only slot the literal was sized for; passing index 1 here would be
    ''' out of range.
    ''' </summary>
    Public Sub __DataBind__control319(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("FreqName"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Hidden FreqCode for each row; it renders right after the visible frequency name in the first
    ''' cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control320() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnFreqCode"
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control320
        Return hidden
    End Function

    ''' <summary>
    ''' Same binding pattern as the other row handlers, reading the FreqCode column.
    ''' </summary>
    Public Sub __DataBinding__control320(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(Container.DataItem("FreqCode"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Read-only text box that shows the row's FreqTime in the second cell. readonly is set with an
    ''' empty value, which HTML treats as present, so the user cannot type in the box but the
    ''' browser still posts its value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control321() As System.Web.UI.HtmlControls.HtmlInputText
        Dim textBox As System.Web.UI.HtmlControls.HtmlInputText = New System.Web.UI.HtmlControls.HtmlInputText()
        textBox.TemplateControl = Me
        CType(textBox, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        CType(textBox, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "")
        textBox.ID = "txtFreqTime"
        AddHandler textBox.DataBinding, AddressOf Me.__DataBinding__control321
        Return textBox
    End Function

    ''' <summary>
    ''' Reads FreqTime. The text is whatever Convert.ToString gives under the current culture, so a
    ''' DateTime column would come out in that culture's date and time format rather than in a fixed
    ''' pattern.
    ''' </summary>
    Public Sub __DataBinding__control321(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputText = CType(sender, System.Web.UI.HtmlControls.HtmlInputText)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(Container.DataItem("FreqTime"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Item template body, run once per data row. It emits one &lt;tr&gt;: the first cell holds the
    ''' FreqId, FreqName and ItemCode hidden fields, the visible name literal and the FreqCode
    ''' hidden field, and the second cell holds the read-only time box. Every control here is new
    ''' for each row and gets its value only at DataBind, through the handlers above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control315(ByVal __ctrl As System.Web.UI.Control)
        Dim freqIdHidden, freqNameHidden, itemCodeHidden As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim freqNameLiteral As System.Web.UI.DataBoundLiteralControl
        Dim freqCodeHidden As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim freqTimeText As System.Web.UI.HtmlControls.HtmlInputText
        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        ' The row's opening <tr><td> is plain literal text; the row is only valid HTML when it
        ' sits inside the table structure that the header and footer templates supply.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            <tr>" & vbCrLf & "                                                <td>" & vbCrLf & "                                                    "))
        freqIdHidden = Me.__BuildControl__control316()
        parser.AddParsedSubObject(freqIdHidden)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        freqNameHidden = Me.__BuildControl__control317()
        parser.AddParsedSubObject(freqNameHidden)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        itemCodeHidden = Me.__BuildControl__control318()
        parser.AddParsedSubObject(itemCodeHidden)
        ' No whitespace literal separates itemCodeHidden, the name literal and freqCodeHidden; the
        ' name literal's own static strings supply the line breaks between them.
        freqNameLiteral = Me.__BuildControl__control319()
        parser.AddParsedSubObject(freqNameLiteral)
        freqCodeHidden = Me.__BuildControl__control320()
        parser.AddParsedSubObject(freqCodeHidden)
        ' Closes the first cell and opens the second, so the time box always lands in column two.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td>" & vbCrLf & "                                                    "))
        freqTimeText = Me.__BuildControl__control321()
        parser.AddParsedSubObject(freqTimeText)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                            </tr>" & vbCrLf & "                                        "))
    End Sub

    ''' <summary>
    ''' Footer image button. Clicking it posts back, and its CommandName bubbles up as an
    ''' ItemCommand on rptChildTime with CommandName "btnAddTime", so the click does nothing beyond
    ''' a postback unless server code handles that command.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control323() As System.Web.UI.WebControls.ImageButton
        Dim button As System.Web.UI.WebControls.ImageButton = New System.Web.UI.WebControls.ImageButton()
        button.TemplateControl = Me
        ' The skin is applied first and the explicit properties after it, as with ImageButton1, so
        ' CssClass and ImageUrl here win over the theme.
        button.ApplyStyleSheetSkin(Me)
        button.ImageUrl = "../Img/Approved.png"
        button.CommandName = "btnAddTime"
        button.CssClass = "NewButton"
        button.ID = "btnAddFreqTime"
        button.ToolTip = "AddTime"
        Return button
    End Function

    ''' <summary>
    ''' Footer template: one full-width row with colspan 2, matching the two item cells, holds the
    ''' add-time button. The literal then closes the table with &lt;/table&gt;, so the opening table
    ''' tag has to come from the header output for the markup to balance.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control322(ByVal __ctrl As System.Web.UI.Control)
        Dim addTimeButton As System.Web.UI.WebControls.ImageButton
        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            <tr>" & vbCrLf & "                                                <td colspan=""2"" align=""center"">" & vbCrLf & "                                                    "))
        addTimeButton = Me.__BuildControl__control323()
        parser.AddParsedSubObject(addTimeButton)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                            </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                        "))
    End Sub

    ''' <summary>
    ''' Creates rptChildTime and hands the three template builders to it through
    ''' CompiledTemplateBuilder, which calls each builder with the item's container whenever the
    ''' repeater creates that template. Templates produce nothing until the repeater is data bound.
    ''' The header and footer then appear once and the item template once per data row; with an
    ''' empty source only the header and footer render.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlrptChildTime() As System.Web.UI.WebControls.Repeater
        Dim repeater As System.Web.UI.WebControls.Repeater = New System.Web.UI.WebControls.Repeater()
        Me.rptChildTime = repeater
        repeater.TemplateControl = Me
        repeater.HeaderTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control314))
        repeater.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control315))
        repeater.FooterTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control322))
        repeater.ID = "rptChildTime"
        Return repeater
    End Function

    ''' <summary>
    ''' Free-text dosage description input, exposed through the txtDosageDesc field; it has no
    ''' initial value, so it stays empty until it is posted back or set by page code.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControltxtDosageDesc() As System.Web.UI.HtmlControls.HtmlInputText
        Dim textBox As System.Web.UI.HtmlControls.HtmlInputText = New System.Web.UI.HtmlControls.HtmlInputText()
        Me.txtDosageDesc = textBox
        textBox.TemplateControl = Me
        CType(textBox, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        textBox.ID = "txtDosageDesc"
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidFreqFMcode() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidden As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidFreqFMcode = hidden
        hidden.TemplateControl = Me
        CType(hidden, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidFreqFMcode"
        ' Starts as an empty string, unlike hidDosageSave, which starts at "0", so code that tests
        ' it should check for empty rather than for a numeric default.
        hidden.Value = ""
        Return hidden
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlbtnDosageSetting() As System.Web.UI.HtmlControls.HtmlInputButton
        Dim button As System.Web.UI.HtmlControls.HtmlInputButton = New System.Web.UI.HtmlControls.HtmlInputButton()
        Me.btnDosageSetting = button
        button.TemplateControl = Me
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("type", "button")
        button.ID = "btnDosageSetting"
        ' display: none hides the button, and type="button" keeps it from submitting, so it has no
        ' visible effect unless script shows it or triggers its click.
        CType(button, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none")
        Return button
    End Function

    ''' <summary>
    ''' Each preview label follows one pattern: a &lt;label&gt; element wired to its page field and
    ''' holding only a whitespace literal. Setting InnerText or InnerHtml on the field replaces that
    ''' literal, because those setters clear the control's children first.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControllblPreviewPatNo() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim label As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.lblPreviewPatNo = label
        label.ID = "lblPreviewPatNo"
        Dim parser As System.Web.UI.IParserAccessor = CType(label, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControllblPreviewPatName() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim label As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.lblPreviewPatName = label
        label.ID = "lblPreviewPatName"
        Dim parser As System.Web.UI.IParserAccessor = CType(label, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControllblPreviewAddress() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim label As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.lblPreviewAddress = label
        label.ID = "lblPreviewAddress"
        Dim parser As System.Web.UI.IParserAccessor = CType(label, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControllblGenderAge() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim label As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.lblGenderAge = label
        label.ID = "lblGenderAge"
        Dim parser As System.Web.UI.IParserAccessor = CType(label, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControllblPreviewAdmitDate() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim label As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.lblPreviewAdmitDate = label
        label.ID = "lblPreviewAdmitDate"
        Dim parser As System.Web.UI.IParserAccessor = CType(label, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControllblPreviewMobile() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim label As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.lblPreviewMobile = label
        label.ID = "lblPreviewMobile"
        Dim parser As System.Web.UI.IParserAccessor = CType(label, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        Return label
    End Function

    ''' <summary>
    ''' A second admit-date label with its own ID and field, so it can be filled independently of
    ''' lblPreviewAdmitDate.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControllblPreviewAdmitDate1() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim label As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.lblPreviewAdmitDate1 = label
        label.ID = "lblPreviewAdmitDate1"
        Dim parser As System.Web.UI.IParserAccessor = CType(label, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControllblPreviewHome() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim label As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.lblPreviewHome = label
        label.ID = "lblPreviewHome"
        Dim parser As System.Web.UI.IParserAccessor = CType(label, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControllblDocName() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim label As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.lblDocName = label
        label.ID = "lblDocName"
        Dim parser As System.Web.UI.IParserAccessor = CType(label, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControllblPreviewEmail() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim label As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        Me.lblPreviewEmail = label
        label.ID = "lblPreviewEmail"
        Dim parser As System.Web.UI.IParserAccessor = CType(label, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))
        Return label
    End Function

    ''' <summary>
    ''' The prescriptions, other-advice and special-care divs hold only whitespace and are exposed
    ''' through page fields, so their content is set at run time; as with the labels, assigning
    ''' InnerHtml replaces the whitespace literal.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControldivPrescriptions() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.divPrescriptions = div
        div.ID = "divPrescriptions"
        Dim parser As System.Web.UI.IParserAccessor = CType(div, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
        Return div
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControldivotheradvice() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.divotheradvice = div
        div.ID = "divotheradvice"
        Dim parser As System.Web.UI.IParserAccessor = CType(div, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
        Return div
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControldivSpecialCare() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.divSpecialCare = div
        div.ID = "divSpecialCare"
        Dim parser As System.Web.UI.IParserAccessor = CType(div, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
        Return div
    End Function
End Class
End Namespace
