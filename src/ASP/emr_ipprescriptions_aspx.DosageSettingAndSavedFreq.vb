Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class emr_ipprescriptions_aspx
        Inherits Global.EMR_IPPrescriptions

        ''' <summary>
        ''' Creates the rptDosageSetting repeater and assigns it to the page field of the same name
        ''' before returning, so page code can bind it and read its items. Each template is wrapped
        ''' in a CompiledTemplateBuilder: the repeater runs the header and footer builders once and
        ''' the item builder once per data row, so every row gets its own new set of child controls.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlrptDosageSetting() As Repeater
            Dim ctrl As New Repeater()
            ' The field is set before the templates are attached, so the field already holds this
            ' instance even if a later line throws.
            rptDosageSetting = ctrl
            ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control345))
            ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control347))
            ctrl.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control360))
            ctrl.ID = "rptDosageSetting"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the hidden hidSaveFlag input and assigns it to the page field of the same name;
        ''' it is placed inside divDosageSetting, after the dosage repeater.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhidSaveFlag() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            hidSaveFlag = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ' The flag starts at "0" on a fresh page. Because a hidden input posts its value back,
            ' any value it holds when the form is submitted is what the server reads on the next
            ' request.
            ctrl.Value = "0"
            ctrl.ID = "hidSaveFlag"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the divDosageSetting container and fills it in render order: a static markup
        ''' block, then the dosage repeater, a whitespace literal, the hidden save flag and a
        ''' closing whitespace literal. The order of the AddParsedSubObject calls is the order of
        ''' the output, so moving a call moves that piece of HTML.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControldivDosageSetting() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            divDosageSetting = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "divDosageSetting"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "LGShadow LGBorder divselection")
            ' The inline display:none makes the panel render hidden. Showing it means changing
            ' this style, because the server Visible property is not involved.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none; width: 38%;")
            Dim repeater As Repeater
            Dim hidden As HtmlInputHidden
            Dim parser As IParserAccessor = ctrl
            ' Adds a block of static markup that is stored in the page's resources rather than as
            ' a string literal. It is rendered before the repeater's own output.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(21317, 641, True))
            ' The child builders run inside this method, so divDosageSetting cannot exist without
            ' the repeater and hidden field also being created and assigned to their fields.
            repeater = __BuildControlrptDosageSetting()
            parser.AddParsedSubObject(repeater)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            hidden = __BuildControlhidSaveFlag()
            parser.AddParsedSubObject(hidden)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the Description header cell for rptSavedFreq's header row. It is a server-side th
        ''' with ID hdrDescription that starts hidden through its inline style.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control363() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("th")
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 126px;display:none;")
            ctrl.Align = "left"
            ' The same ID is also used by the header cell built for the second saved-frequency
            ' header below. Each repeater header is its own naming container, so the two do not
            ' clash.
            ctrl.ID = "hdrDescription"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("Description" & vbCrLf & "                                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Header template for rptSavedFreq; it runs once per bind. The resource markup comes
        ''' first, then the hidden Description cell, then a literal that closes the row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control362(ByVal container As Control)
            Dim cell As HtmlTableCell
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(21958, 585, True))
            cell = __BuildControl__control363()
            parser.AddParsedSubObject(cell)
            ' Because the closing row tag is emitted right after the Description cell, that cell
            ' is the last column of the header row.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </tr>" & vbCrLf & "                                "))
        End Sub

        ''' <summary>
        ''' Item-template hidden field for the frequency id. A new instance is created for every
        ''' repeater row, and its value is filled only when the row is data-bound.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control365() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnFreqId"
            ' The handler runs only during DataBind. On a postback with no rebind it does not run,
            ' and the value instead comes back from the posted form data.
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control365
            Return ctrl
        End Function

        ''' <summary>
        ''' Copies the row's FreqId into the hidden input. If the value is DBNull or Nothing,
        ''' Convert.ToString yields an empty string, so the input renders with an empty value.
        ''' </summary>
        Public Sub __DataBinding__control365(ByVal sender As Object, ByVal e As EventArgs)
            Dim item As RepeaterItem
            Dim ctrl As HtmlInputHidden = CType(sender, HtmlInputHidden)
            ' BindingContainer is the RepeaterItem that owns this row. The cast throws if these
            ' controls are ever used outside a repeater item.
            item = CType(ctrl.BindingContainer, RepeaterItem)
            ' DataItem is an Object, so the "FreqId" lookup is a late-bound call to the default
            ' indexer of the row object, such as a DataRowView column. A missing column fails at
            ' bind time, not at compile time.
            ctrl.Value = Convert.ToString(item.DataItem("FreqId"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control366() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnFreqName"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control366
            Return ctrl
        End Function

        ''' <summary>
        ''' Same pattern for the FreqName column. This value is bound again further down as the
        ''' visible text of the row.
        ''' </summary>
        Public Sub __DataBinding__control366(ByVal sender As Object, ByVal e As EventArgs)
            Dim item As RepeaterItem
            Dim ctrl As HtmlInputHidden = CType(sender, HtmlInputHidden)
            item = CType(ctrl.BindingContainer, RepeaterItem)
            ctrl.Value = Convert.ToString(item.DataItem("FreqName"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control367() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnItemCode"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control367
            Return ctrl
        End Function

        ''' <summary>
        ''' Binds the ItemCode column; DBNull or Nothing becomes an empty string.
        ''' </summary>
        Public Sub __DataBinding__control367(ByVal sender As Object, ByVal e As EventArgs)
            Dim item As RepeaterItem
            Dim ctrl As HtmlInputHidden = CType(sender, HtmlInputHidden)
            item = CType(ctrl.BindingContainer, RepeaterItem)
            ctrl.Value = Convert.ToString(item.DataItem("ItemCode"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control368() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnFMNTime"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control368
            Return ctrl
        End Function

        ''' <summary>
        ''' Binds the FMNTime column. The value is converted with the current culture, so a date or
        ''' number column renders in the server thread's culture format.
        ''' </summary>
        Public Sub __DataBinding__control368(ByVal sender As Object, ByVal e As EventArgs)
            Dim item As RepeaterItem
            Dim ctrl As HtmlInputHidden = CType(sender, HtmlInputHidden)
            item = CType(ctrl.BindingContainer, RepeaterItem)
            ctrl.Value = Convert.ToString(item.DataItem("FMNTime"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control369() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnFreqCode"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control369
            Return ctrl
        End Function

        ''' <summary>
        ''' Binds the FreqCode column into the hidden input; DBNull or Nothing becomes an empty
        ''' string.
        ''' </summary>
        Public Sub __DataBinding__control369(ByVal sender As Object, ByVal e As EventArgs)
            Dim item As RepeaterItem
            Dim ctrl As HtmlInputHidden = CType(sender, HtmlInputHidden)
            item = CType(ctrl.BindingContainer, RepeaterItem)
            ctrl.Value = Convert.ToString(item.DataItem("FreqCode"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Builds the only visible content of a saved-frequency row: a literal holding two static
        ''' strings and one data-bound slot.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control370() As DataBoundLiteralControl
            ' The arguments (2, 1) set up two static strings and one bound string. At render time
            ' the output is static 0, then bound 0, then static 1. For example, FreqName "BD"
            ' renders as newline+indent, "BD", newline+indent.
            Dim ctrl As New DataBoundLiteralControl(2, 1)
            ctrl.TemplateControl = Me
            ctrl.SetStaticString(0, vbCrLf & "                                            ")
            ctrl.SetStaticString(1, vbCrLf & "                                            ")
            AddHandler ctrl.DataBinding, AddressOf __DataBind__control370
            Return ctrl
        End Function

        ''' <summary>
        ''' Fills the bound slot with the row's FreqName. DBNull gives an empty string, so that row
        ''' shows no text.
        ''' </summary>
        Public Sub __DataBind__control370(ByVal sender As Object, ByVal e As EventArgs)
            Dim item As RepeaterItem
            Dim ctrl As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            item = CType(ctrl.BindingContainer, RepeaterItem)
            ctrl.SetDataBoundString(0, Convert.ToString(item.DataItem("FreqName"), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Hidden field for the AutoTimeChange column. No whitespace literal is placed before it,
        ''' because the static strings of the preceding literal already supply the line break.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control371() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnAutoTimeChange"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control371
            Return ctrl
        End Function

        ''' <summary>
        ''' Binds AutoTimeChange. A Boolean column becomes "True" or "False" through
        ''' Convert.ToString.
        ''' </summary>
        Public Sub __DataBinding__control371(ByVal sender As Object, ByVal e As EventArgs)
            Dim item As RepeaterItem
            Dim ctrl As HtmlInputHidden = CType(sender, HtmlInputHidden)
            item = CType(ctrl.BindingContainer, RepeaterItem)
            ctrl.Value = Convert.ToString(item.DataItem("AutoTimeChange"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control372() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnQty"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control372
            Return ctrl
        End Function

        ''' <summary>
        ''' Binds the lower-case "qty" column. The name lookup is passed to the row object's indexer
        ''' as given, so changing its case could change the result depending on how that indexer
        ''' matches column names.
        ''' </summary>
        Public Sub __DataBinding__control372(ByVal sender As Object, ByVal e As EventArgs)
            Dim item As RepeaterItem
            Dim ctrl As HtmlInputHidden = CType(sender, HtmlInputHidden)
            item = CType(ctrl.BindingContainer, RepeaterItem)
            ctrl.Value = Convert.ToString(item.DataItem("qty"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control373() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnPdcSlno"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control373
            Return ctrl
        End Function

        ''' <summary>
        ''' Binds the PDC_SLNO column into hdnPdcSlno; an empty string is stored when the column is
        ''' null.
        ''' </summary>
        Public Sub __DataBinding__control373(ByVal sender As Object, ByVal e As EventArgs)
            Dim item As RepeaterItem
            Dim ctrl As HtmlInputHidden = CType(sender, HtmlInputHidden)
            item = CType(ctrl.BindingContainer, RepeaterItem)
            ctrl.Value = Convert.ToString(item.DataItem("PDC_SLNO"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control374() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnfreqItemSlno"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control374
            Return ctrl
        End Function

        ''' <summary>
        ''' Binds the Slno column into the input whose ID is hdnfreqItemSlno, so the ID and the
        ''' column name differ.
        ''' </summary>
        Public Sub __DataBinding__control374(ByVal sender As Object, ByVal e As EventArgs)
            Dim item As RepeaterItem
            Dim ctrl As HtmlInputHidden = CType(sender, HtmlInputHidden)
            item = CType(ctrl.BindingContainer, RepeaterItem)
            ctrl.Value = Convert.ToString(item.DataItem("Slno"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Item template for rptSavedFreq; it runs once per data row. It builds one table row with
        ''' a single cell that holds nine hidden inputs and the FreqName text. Every row reuses the
        ''' same IDs, and the RepeaterItem naming container keeps them distinct in the rendered
        ''' client IDs.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control364(ByVal container As Control)
            Dim hdnFreqId, hdnFreqItemSlno, hdnFreqName, hdnItemCode, hdnFMNTime, hdnFreqCode As HtmlInputHidden
            Dim freqNameLiteral As DataBoundLiteralControl
            Dim hdnAutoTimeChange, hdnQty, hdnPdcSlno As HtmlInputHidden
            Dim parser As IParserAccessor = container
            ' Opens the row and its one cell. The matching closing tags are added by the last
            ' literal, so the controls added in between all sit in that cell.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            "))
            hdnFreqId = __BuildControl__control365()
            parser.AddParsedSubObject(hdnFreqId)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            hdnFreqName = __BuildControl__control366()
            parser.AddParsedSubObject(hdnFreqName)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            hdnItemCode = __BuildControl__control367()
            parser.AddParsedSubObject(hdnItemCode)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            hdnFMNTime = __BuildControl__control368()
            parser.AddParsedSubObject(hdnFMNTime)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            hdnFreqCode = __BuildControl__control369()
            parser.AddParsedSubObject(hdnFreqCode)
            ' The FreqName text goes right after hdnFreqCode without its own whitespace literal,
            ' because its first static string supplies the line break.
            freqNameLiteral = __BuildControl__control370()
            parser.AddParsedSubObject(freqNameLiteral)
            hdnAutoTimeChange = __BuildControl__control371()
            parser.AddParsedSubObject(hdnAutoTimeChange)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            hdnQty = __BuildControl__control372()
            parser.AddParsedSubObject(hdnQty)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            hdnPdcSlno = __BuildControl__control373()
            parser.AddParsedSubObject(hdnPdcSlno)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            hdnFreqItemSlno = __BuildControl__control374()
            parser.AddParsedSubObject(hdnFreqItemSlno)
            ' Closes the cell and row that the first literal of this template opened.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                "))
        End Sub

        ''' <summary>
        ''' Creates the rptSavedFreq repeater, which has only a header template and an item
        ''' template. Without a footer template, nothing is added after the last row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlrptSavedFreq() As Repeater
            Dim ctrl As New Repeater()
            rptSavedFreq = ctrl
            ctrl.TemplateControl = Me
            ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control362))
            ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control364))
            ctrl.ID = "rptSavedFreq"
            ' While Visible is False the repeater and all its hidden inputs are not rendered, so
            ' none of their values reach the browser or come back in a postback until page code
            ' sets Visible to True.
            ctrl.Visible = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Second Description header cell, with the same hidden style and the same hdrDescription
        ''' ID as the one above. It is used by the header template that follows.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control376() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("th")
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 126px;display:none;")
            ctrl.Align = "left"
            ctrl.ID = "hdrDescription"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("Description" & vbCrLf & "                                            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Header template built like the saved-frequency header: resource markup, then the hidden
        ''' Description cell, then the closing row tag. It reads a different block of resource
        ''' markup.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control375(ByVal container As Control)
            Dim cell As HtmlTableCell
            Dim parser As IParserAccessor = container
            ' This resource block is the same length as the one in the other header but at a
            ' different position, so the two headers may carry different static markup.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(22543, 585, True))
            cell = __BuildControl__control376()
            parser.AddParsedSubObject(cell)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </tr>" & vbCrLf & "                                "))
        End Sub

        ''' <summary>
        ''' The hidden inputs from here on have the same IDs and bind the same columns as the
        ''' saved-frequency row fields. They are separate instances with their own handlers.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control378() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnFreqId"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control378
            Return ctrl
        End Function

        ''' <summary>
        ''' Copies the row's FreqId into the hidden input; DBNull or Nothing becomes an empty
        ''' string.
        ''' </summary>
        Public Sub __DataBinding__control378(ByVal sender As Object, ByVal e As EventArgs)
            Dim item As RepeaterItem
            Dim ctrl As HtmlInputHidden = CType(sender, HtmlInputHidden)
            item = CType(ctrl.BindingContainer, RepeaterItem)
            ctrl.Value = Convert.ToString(item.DataItem("FreqId"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control379() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnFreqName"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control379
            Return ctrl
        End Function

        ''' <summary>
        ''' Copies FreqName into the hidden input using the same late-bound lookup and conversion as
        ''' above.
        ''' </summary>
        Public Sub __DataBinding__control379(ByVal sender As Object, ByVal e As EventArgs)
            Dim item As RepeaterItem
            Dim ctrl As HtmlInputHidden = CType(sender, HtmlInputHidden)
            item = CType(ctrl.BindingContainer, RepeaterItem)
            ctrl.Value = Convert.ToString(item.DataItem("FreqName"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control380() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnItemCode"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control380
            Return ctrl
        End Function

        ''' <summary>
        ''' Copies ItemCode; a missing column raises an error when DataBind runs.
        ''' </summary>
        Public Sub __DataBinding__control380(ByVal sender As Object, ByVal e As EventArgs)
            Dim item As RepeaterItem
            Dim ctrl As HtmlInputHidden = CType(sender, HtmlInputHidden)
            item = CType(ctrl.BindingContainer, RepeaterItem)
            ctrl.Value = Convert.ToString(item.DataItem("ItemCode"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control381() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnFMNTime"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control381
            Return ctrl
        End Function

        ''' <summary>
        ''' Copies FMNTime, converted with the current culture.
        ''' </summary>
        Public Sub __DataBinding__control381(ByVal sender As Object, ByVal e As EventArgs)
            Dim item As RepeaterItem
            Dim ctrl As HtmlInputHidden = CType(sender, HtmlInputHidden)
            item = CType(ctrl.BindingContainer, RepeaterItem)
            ctrl.Value = Convert.ToString(item.DataItem("FMNTime"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control382() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnFreqCode"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control382
            Return ctrl
        End Function

        ''' <summary>
        ''' Copies FreqCode into the hidden input; an empty string is stored for null.
        ''' </summary>
        Public Sub __DataBinding__control382(ByVal sender As Object, ByVal e As EventArgs)
            Dim item As RepeaterItem
            Dim ctrl As HtmlInputHidden = CType(sender, HtmlInputHidden)
            item = CType(ctrl.BindingContainer, RepeaterItem)
            ctrl.Value = Convert.ToString(item.DataItem("FreqCode"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Builds the same kind of two-static, one-bound literal as the saved-frequency row text,
        ''' with the same newline and indent padding on each side of the bound value.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control383() As DataBoundLiteralControl
            Dim ctrl As New DataBoundLiteralControl(2, 1)
            ctrl.TemplateControl = Me
            ctrl.SetStaticString(0, vbCrLf & "                                            ")
            ctrl.SetStaticString(1, vbCrLf & "                                            ")
            ' The bound slot is filled by __DataBind__control383 when the row is data-bound. Until
            ' then it renders as an empty string between the two static strings.
            AddHandler ctrl.DataBinding, AddressOf __DataBind__control383
            Return ctrl
        End Function
    End Class
End Namespace
