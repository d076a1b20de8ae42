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
    ''' Builds the header template of rptSavedMultiFreq, which __BuildControl__control68 wires up.
    ''' The repeater runs it once each time it creates its header. Children render in the order they
    ''' are added, so the resource markup comes first, then the header cell, then the literal that
    ''' closes the row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control69(ByVal __ctrl As Control)
        Dim headerCell As HtmlTableCell
        Dim parser As IParserAccessor = __ctrl
        ' Inserts a block of static markup read from the page's string resource at the given
        ' offset and length. The True flag marks that block as ASCII-only, as
        ' CreateResourceBasedLiteralControl requires.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6059, 777, True))
        ' The cell returned by __BuildControl__control70 sits between the resource markup and the
        ' closing </tr>, so moving this pair of lines moves the cell out of the header row.
        headerCell = __BuildControl__control70()
        parser.AddParsedSubObject(headerCell)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                </tr>" & vbCrLf & "                                                        "))
    End Sub

    ''' <summary>
    ''' Creates the hdnFreqId hidden input used inside each repeater row. Setting TemplateControl
    ''' ties the control to this page. The value is not set here; the DataBinding handler fills it
    ''' later, when the owning RepeaterItem is bound.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control72() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hidden.TemplateControl = Me
        ' Sets the type attribute explicitly so the rendered tag always carries type="hidden".
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnFreqId"
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control72
        Return hidden
    End Function

    ''' <summary>
    ''' Runs while the row is data-bound. BindingContainer is the enclosing RepeaterItem, and the
    ''' cast throws InvalidCastException if this control is ever placed outside a repeater item. The
    ''' lookup of FreqId through the DataItem default indexer is late-bound, so a missing column
    ''' only fails at bind time.
    ''' </summary>
    Public Sub __DataBinding__control72(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(target.BindingContainer, RepeaterItem)
        ' Convert.ToString turns DBNull or Nothing into an empty string, so a null FreqId renders
        ' as value="" rather than failing.
        target.Value = Convert.ToString(container.DataItem("FreqId"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Same build pattern as hdnFreqId, for the FreqName column. This hidden copy keeps the raw
    ''' name for form posts, while __BuildControl__control77 shows the same name as visible text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control73() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnFreqName"
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control73
        Return hidden
    End Function

    ''' <summary>
    ''' Copies FreqName into the hidden value, with the same null-to-empty rule as hdnFreqId.
    ''' </summary>
    Public Sub __DataBinding__control73(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("FreqName"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Hidden input for the row's ItemCode, built like hdnFreqId.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control74() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnItemCode"
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control74
        Return hidden
    End Function

    ''' <summary>
    ''' Reads the ItemCode column; a DBNull becomes an empty value.
    ''' </summary>
    Public Sub __DataBinding__control74(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("ItemCode"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Hidden input for the FMNTime column, built like the other per-row hidden fields.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control75() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnFMNTime"
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control75
        Return hidden
    End Function

    Public Sub __DataBinding__control75(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("FMNTime"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Hidden input for FreqCode; it sits directly before the visible frequency name in the cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control76() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnFreqCode"
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control76
        Return hidden
    End Function

    Public Sub __DataBinding__control76(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("FreqCode"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' A DataBoundLiteralControl with 2 static strings and 1 bound slot renders static[0],
    ''' bound[0], static[1] in that order. Here both static strings are newline-plus-indent, so the
    ''' bound FreqName appears as plain text inside the cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control77() As DataBoundLiteralControl
        Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                                                    ")
        literal.SetStaticString(1, vbCrLf & "                                                                    ")
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control77
        Return literal
    End Function

    ''' <summary>
    ''' Fills the only bound slot with FreqName. The literal writes straight into the page markup,
    ''' so HtmlEncode keeps characters from being read as tags. For example, "BD &amp; HS" becomes
    ''' "BD &amp;amp; HS".
    ''' </summary>
    Public Sub __DataBind__control77(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, RepeaterItem)
        target.SetDataBoundString(0, HttpUtility.HtmlEncode(Convert.ToString(container.DataItem("FreqName"), CultureInfo.CurrentCulture)))
    End Sub

    ''' <summary>
    ''' Hidden input for AutoTimeChange; it follows the visible name with no whitespace literal in
    ''' between.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control78() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnAutoTimeChange"
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control78
        Return hidden
    End Function

    Public Sub __DataBinding__control78(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("AutoTimeChange"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Hidden input for the quantity. Its binding reads the lowercase key "qty", unlike the
    ''' Total_Qty column used by the period cells.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control79() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnQty"
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control79
        Return hidden
    End Function

    Public Sub __DataBinding__control79(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("qty"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Hidden input whose ID is hdnPdcSlno; its binding reads the PDC_SLNO column.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control80() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnPdcSlno"
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control80
        Return hidden
    End Function

    Public Sub __DataBinding__control80(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("PDC_SLNO"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' The ID is hdnfreqItemSlno, but the binding reads the column named Slno. Code looking this
    ''' field up by ID must use the ID, not the column name.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control81() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnfreqItemSlno"
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control81
        Return hidden
    End Function

    Public Sub __DataBinding__control81(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("Slno"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Hidden input for the row's Dosage value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control82() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnDosage"
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control82
        Return hidden
    End Function

    Public Sub __DataBinding__control82(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("Dosage"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Hidden input for FreqTime, built like the other hidden fields.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control83() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnFreqTime"
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control83
        Return hidden
    End Function

    Public Sub __DataBinding__control83(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("FreqTime"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Hidden input for Vsn_Order, the last hidden field added to the row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control84() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnVsnOrder"
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control84
        Return hidden
    End Function

    Public Sub __DataBinding__control84(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("Vsn_Order"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Item template of rptSavedMultiFreq, run once per data row. It opens a &lt;tr&gt;&lt;td&gt;,
    ''' then adds twelve hidden inputs and one visible frequency-name literal, separated by
    ''' whitespace literals, and finally closes the row with resource markup. Each row is its own
    ''' RepeaterItem naming container, so the repeated IDs such as hdnFreqId stay unique on the
    ''' client. All controls are added before the repeater binds the item, so their DataBinding
    ''' handlers fire for this row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control71(ByVal __ctrl As Control)
        Dim freqIdHidden, itemSlnoHidden, dosageHidden, freqTimeHidden, vsnOrderHidden, freqNameHidden, itemCodeHidden, fmnTimeHidden, freqCodeHidden As HtmlInputHidden
        Dim freqNameLiteral As DataBoundLiteralControl
        Dim autoTimeChangeHidden, qtyHidden, pdcSlnoHidden As HtmlInputHidden
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            <tr>" & vbCrLf & "                                                                <td>" & vbCrLf & "                                                                    "))
        freqIdHidden = __BuildControl__control72()
        parser.AddParsedSubObject(freqIdHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    "))
        freqNameHidden = __BuildControl__control73()
        parser.AddParsedSubObject(freqNameHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    "))
        itemCodeHidden = __BuildControl__control74()
        parser.AddParsedSubObject(itemCodeHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    "))
        fmnTimeHidden = __BuildControl__control75()
        parser.AddParsedSubObject(fmnTimeHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    "))
        freqCodeHidden = __BuildControl__control76()
        parser.AddParsedSubObject(freqCodeHidden)
        ' No whitespace literal is added around the name literal, because its own static strings
        ' already supply the line break and indent.
        freqNameLiteral = __BuildControl__control77()
        parser.AddParsedSubObject(freqNameLiteral)
        autoTimeChangeHidden = __BuildControl__control78()
        parser.AddParsedSubObject(autoTimeChangeHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    "))
        qtyHidden = __BuildControl__control79()
        parser.AddParsedSubObject(qtyHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    "))
        pdcSlnoHidden = __BuildControl__control80()
        parser.AddParsedSubObject(pdcSlnoHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    "))
        itemSlnoHidden = __BuildControl__control81()
        parser.AddParsedSubObject(itemSlnoHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    "))
        dosageHidden = __BuildControl__control82()
        parser.AddParsedSubObject(dosageHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    "))
        freqTimeHidden = __BuildControl__control83()
        parser.AddParsedSubObject(freqTimeHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                    "))
        vsnOrderHidden = __BuildControl__control84()
        parser.AddParsedSubObject(vsnOrderHidden)
        ' Closing markup for the row comes from the resource block at this offset and length.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6836, 257, True))
    End Sub

    ''' <summary>
    ''' Footer template, rendered once after all item rows. It closes the table.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control85(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                         </table>" & vbCrLf & "                                                        "))
    End Sub

    ''' <summary>
    ''' Creates the rptSavedMultiFreq repeater. Each CompiledTemplateBuilder wraps one build method,
    ''' and the repeater calls that method whenever it instantiates the template: the header and
    ''' footer once each, the item once per bound row. Only the ID is set here; the data source is
    ''' assigned elsewhere.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control68() As Repeater
        Dim savedMultiFreqRepeater As Repeater = New Repeater()
        savedMultiFreqRepeater.TemplateControl = Me
        savedMultiFreqRepeater.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control69))
        savedMultiFreqRepeater.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control71))
        savedMultiFreqRepeater.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control85))
        savedMultiFreqRepeater.ID = "rptSavedMultiFreq"
        Return savedMultiFreqRepeater
    End Function

    ''' <summary>
    ''' A literal with one static slot and one bound slot. It becomes the only content of the dosage
    ''' text area.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control88() As DataBoundLiteralControl
        Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(1, 1)
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control88
        Return literal
    End Function

    ''' <summary>
    ''' Picks the text for the text area. When the Frequency column is DBNull, the Multidosage
    ''' column is shown; otherwise Frequency is shown. For example, Frequency = DBNull and
    ''' Multidosage = "2-0-2" gives "2-0-2".
    ''' </summary>
    Public Sub __DataBind__control88(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, RepeaterItem)
        ' IIf is an ordinary function, so both ToString calls run before the choice is made. The
        ' chosen text is HTML-encoded because it is emitted as raw text between the textarea tags.
        target.SetDataBoundString(0, HttpUtility.HtmlEncode(Convert.ToString(IIf(IsDBNull(container.DataItem("Frequency")), container.DataItem("Multidosage").ToString(), container.DataItem("Frequency").ToString()), CultureInfo.CurrentCulture)))
    End Sub

    ''' <summary>
    ''' Builds the txtInsulinDosageItem text area. Its initial content comes only from the bound
    ''' literal added as its child, so the text appears once the enclosing item is data-bound.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control87() As HtmlTextArea
        Dim textArea As HtmlTextArea = New HtmlTextArea()
        textArea.ID = "txtInsulinDosageItem"
        CType(textArea, IAttributeAccessor).SetAttribute("style", "width: 96%; min-height: 71px; margin-left: 1px;float:left;")
        Dim dosageLiteral As DataBoundLiteralControl = __BuildControl__control88()
        Dim parser As IParserAccessor = textArea
        parser.AddParsedSubObject(dosageLiteral)
        Return textArea
    End Function

    ''' <summary>
    ''' ApplyStyleSheetSkin runs first so that the ImageUrl, CssClass and ToolTip assigned after it
    ''' take precedence over any values from the stylesheet theme.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control89() As ImageButton
        Dim button As ImageButton = New ImageButton()
        button.ApplyStyleSheetSkin(Me)
        button.ImageUrl = "../Img/Approved.png"
        button.CssClass = "NewButton"
        button.ID = "btnItemInsertInsulinFreq"
        button.ToolTip = "Add Dosage"
        Return button
    End Function

    ''' <summary>
    ''' Builds the divinsulinDescItem panel. Its children are added in this order: resource markup,
    ''' the dosage text area, more resource markup, the Add Dosage button, and the closing
    ''' &lt;/div&gt;. The inline style starts it with display: none, so it is rendered but not
    ''' visible until that style changes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control86() As HtmlGenericControl
        Dim insulinDiv As HtmlGenericControl = New HtmlGenericControl("div")
        insulinDiv.TemplateControl = Me
        insulinDiv.ID = "divinsulinDescItem"
        CType(insulinDiv, IAttributeAccessor).SetAttribute("class", "LGShadow LGBorder divinsulinDescItem")
        CType(insulinDiv, IAttributeAccessor).SetAttribute("style", "top: 25%; left: 29%; display: none; z-index: 1; width: 300px;")
        Dim dosageTextArea As HtmlTextArea
        Dim insertButton As ImageButton
        Dim parser As IParserAccessor = insulinDiv
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7093, 887, True))
        dosageTextArea = __BuildControl__control87()
        parser.AddParsedSubObject(dosageTextArea)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7980, 515, True))
        insertButton = __BuildControl__control89()
        parser.AddParsedSubObject(insertButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        </div>  " & vbCrLf & "                                                    "))
        Return insulinDiv
    End Function

    ''' <summary>
    ''' A label literal with 2 static strings and 1 bound slot. It renders &lt;label
    ''' class="ClsNotEdit"&gt;, then the bound Time, then &lt;/label&gt;.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control91() As DataBoundLiteralControl
        Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
        literal.SetStaticString(0, vbCrLf & "                                            <label class=""ClsNotEdit"" >")
        literal.SetStaticString(1, "</label>" & vbCrLf & "                                                ")
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control91
        Return literal
    End Function

    ''' <summary>
    ''' Fills the label with the HTML-encoded Time column; a DBNull shows an empty label.
    ''' </summary>
    Public Sub __DataBind__control91(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RepeaterItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, RepeaterItem)
        target.SetDataBoundString(0, HttpUtility.HtmlEncode(Convert.ToString(container.DataItem("Time"), CultureInfo.CurrentCulture)))
    End Sub

    ''' <summary>
    ''' Editable time input paired with the read-only label above. Its value and its disabled state
    ''' are set in __DataBinding__control92.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control92() As HtmlInputText
        Dim timeInput As HtmlInputText = New HtmlInputText()
        CType(timeInput, IAttributeAccessor).SetAttribute("type", "text")
        CType(timeInput, IAttributeAccessor).SetAttribute("class", "ClsEdit")
        timeInput.ID = "txtItemTime"
        CType(timeInput, IAttributeAccessor).SetAttribute("style", "width:92%;")
        AddHandler timeInput.DataBinding, AddressOf Me.__DataBinding__control92
        Return timeInput
    End Function
End Class
End Namespace
