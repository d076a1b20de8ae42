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
        ''' Fills UpdatePanel2's content template. The previous-prescription repeater comes first,
        ''' then four hidden fields, with whitespace literals between them. Children render in the
        ''' order AddParsedSubObject receives them, so changing the call order changes the emitted
        ''' markup order.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control393(ByVal __ctrl As Control)
            Dim previousPresc As Repeater
            Dim prevMode, repeatIndex, btnClientId, postOpMed As HtmlInputHidden
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            ' The whitespace literals only keep the markup indented. They carry no behaviour, but
            ' removing them alters the rendered HTML text.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            previousPresc = __BuildControlrptPreviousPresc()
            parser.AddParsedSubObject(previousPresc)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            ' The hidden fields sit inside the conditional panel. Their values are posted with
            ' every postback, but the browser only receives new server-side values when
            ' UpdatePanel2 itself re-renders.
            prevMode = __BuildControlhidPrescriptionPrevMode()
            parser.AddParsedSubObject(prevMode)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            repeatIndex = __BuildControlhidRepeatIndex()
            parser.AddParsedSubObject(repeatIndex)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            btnClientId = __BuildControlhidbtnClientId()
            parser.AddParsedSubObject(btnClientId)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            postOpMed = __BuildControlhdnpostOpMed()
            parser.AddParsedSubObject(postOpMed)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
        End Sub

        ''' <summary>
        ''' An async trigger makes a ServerClick of the named control refresh UpdatePanel2 through a
        ''' partial postback. ControlID must resolve to an existing control when the trigger is
        ''' initialised, or ASP.NET throws at runtime.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control467() As AsyncPostBackTrigger
            Dim trigger As New AsyncPostBackTrigger()
            trigger.ControlID = "btnPrevious"
            trigger.EventName = "ServerClick"
            Return trigger
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control468() As AsyncPostBackTrigger
            Dim trigger As New AsyncPostBackTrigger()
            trigger.ControlID = "btnEventHistory"
            trigger.EventName = "ServerClick"
            Return trigger
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control469() As AsyncPostBackTrigger
            Dim trigger As New AsyncPostBackTrigger()
            trigger.ControlID = "btnDischargeMed"
            trigger.EventName = "ServerClick"
            Return trigger
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control470() As AsyncPostBackTrigger
            Dim trigger As New AsyncPostBackTrigger()
            trigger.ControlID = "btnOPPrescriptions"
            trigger.EventName = "ServerClick"
            Return trigger
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control471() As AsyncPostBackTrigger
            Dim trigger As New AsyncPostBackTrigger()
            trigger.ControlID = "btnPostOP"
            trigger.EventName = "ServerClick"
            Return trigger
        End Function

        ''' <summary>
        ''' Registers the five click triggers on the panel's collection in a fixed order. Each
        ''' helper returns a new trigger, so every panel build gets its own instances.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control466(ByVal __ctrl As UpdatePanelTriggerCollection)
            ' btnPrevious, btnEventHistory, btnDischargeMed, btnOPPrescriptions and btnPostOP all
            ' share the ServerClick event name. That name must match an event their controls
            ' actually expose.
            Dim previousTrigger As AsyncPostBackTrigger = __BuildControl__control467()
            __ctrl.Add(previousTrigger)
            Dim eventHistoryTrigger As AsyncPostBackTrigger = __BuildControl__control468()
            __ctrl.Add(eventHistoryTrigger)
            Dim dischargeMedTrigger As AsyncPostBackTrigger = __BuildControl__control469()
            __ctrl.Add(dischargeMedTrigger)
            Dim opPrescriptionsTrigger As AsyncPostBackTrigger = __BuildControl__control470()
            __ctrl.Add(opPrescriptionsTrigger)
            Dim postOpTrigger As AsyncPostBackTrigger = __BuildControl__control471()
            __ctrl.Add(postOpTrigger)
        End Sub

        ''' <summary>
        ''' Builds UpdatePanel2 and stores it in the page field before configuring it, so
        ''' code-behind can call members such as Update on it. The content template is a deferred
        ''' builder that runs __BuildControl__control393 when the panel instantiates its contents.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlUpdatePanel2() As UpdatePanel
            Dim panel As New UpdatePanel()
            UpdatePanel2 = panel
            panel.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control393))
            panel.ID = "UpdatePanel2"
            ' In Conditional mode the panel re-renders only when one of its triggers fires, a
            ' child control posts back, or server code calls Update. Any other partial postback
            ' leaves its markup unchanged in the browser.
            panel.UpdateMode = UpdatePanelUpdateMode.Conditional
            ' Triggers are added after the ID and mode are set, but before the panel is returned
            ' and parented.
            __BuildControl__control466(panel.Triggers)
            Return panel
        End Function

        ''' <summary>
        ''' Creates the free-text advice box and binds it to the txtOtherAdvices field. The
        ''' 3000-character limit exists only as an HTML maxlength attribute, which the browser
        ''' enforces. Nothing in this method limits the posted value on the server.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtOtherAdvices() As HtmlTextArea
            Dim textArea As New HtmlTextArea()
            txtOtherAdvices = textArea
            textArea.TemplateControl = Me
            textArea.Name = "txtOtherAdvices"
            textArea.Rows = 3
            CType(textArea, IAttributeAccessor).SetAttribute("maxlength", "3000")
            textArea.ID = "txtOtherAdvices"
            ' The CSS height of 41px is capped by max-height 40px, so the box renders 40px tall
            ' regardless of Rows = 3. With resize disabled, the user cannot enlarge it, and longer
            ' text scrolls.
            CType(textArea, IAttributeAccessor).SetAttribute("style", "width: 96%; height: 41px; max-height: 40px; max-width: 1200px;resize:none;")
            Return textArea
        End Function

        ''' <summary>
        ''' The input's type is button, so clicking it never submits the form on its own. Any effect
        ''' it has depends on script, since no server handler is attached in this method.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtnOpotheradv() As HtmlInputButton
            Dim button As New HtmlInputButton()
            btnOpotheradv = button
            button.TemplateControl = Me
            CType(button, IAttributeAccessor).SetAttribute("type", "button")
            button.ID = "btnOpotheradv"
            CType(button, IAttributeAccessor).SetAttribute("class", "NewButton")
            button.Value = "Previous Other Advices"
            Return button
        End Function

        ''' <summary>
        ''' The value of this hidden input is posted back with the form. Code-behind reads or writes
        ''' it through the hidotheradvice field.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhidotheradvice() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidotheradvice = hidden
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidotheradvice"
            Return hidden
        End Function

        ''' <summary>
        ''' Print button built as an HtmlButton, so its content can hold the image and label markup
        ''' added below. The "[Alt+P]" text is only a label; no access key is assigned here.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtnShowPrint() As HtmlButton
            Dim button As New HtmlButton()
            btnShowPrint = button
            button.TemplateControl = Me
            CType(button, IAttributeAccessor).SetAttribute("type", "button")
            button.ID = "btnShowPrint"
            CType(button, IAttributeAccessor).SetAttribute("class", "NewButton")
            ' The button starts disabled. Enabling it must happen later, either in server code
            ' before render or in client script.
            button.Disabled = True
            Dim parser As IParserAccessor = CType(button, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <img src=""../Img/print.png"" />Print Prescription [Alt+P]"))
            Return button
        End Function

        ''' <summary>
        ''' Header template for rptIPOtherAdvice. Its markup is read from the page's string resource
        ''' rather than an inline literal. The footer template supplies the closing table tag for
        ''' the rows the items produce.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control473(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(25151, 1887, True))
        End Sub

        ''' <summary>
        ''' One literal renders most of a row, using four static strings and three data-bound slots.
        ''' They are emitted interleaved as static0, bound0, static1, bound1, static2, bound2,
        ''' static3. The result is a serial-number cell, a date cell, an advice cell, and the
        ''' opening of a fourth cell.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control475() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(4, 3)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                                <tr class=""TableData"" style=""cursor: auto;"">" & vbCrLf & "                                                    <td style=""text-align: left;"">" & vbCrLf & "                                                        ")
            literal.SetStaticString(1, vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td style=""text-align: left;"">" & vbCrLf & "                                                        ")
            ' pre-line makes line breaks inside the advice text display as breaks while collapsing
            ' runs of spaces.
            literal.SetStaticString(2, vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        <div style=""width: 100%; text-align: left; white-space: pre-line;"">" & vbCrLf & "                                                            ")
            ' The last static string leaves the fourth cell open. The checkbox and hidden field
            ' added after this literal therefore land inside that cell.
            literal.SetStaticString(3, vbCrLf & "                                                        </div>" & vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                        ")
            ' The three bound slots are filled only when DataBinding fires, that is, when DataBind
            ' runs on the repeater. Until then they are empty.
            AddHandler literal.DataBinding, AddressOf __DataBind__control475
            Return literal
        End Function

        ''' <summary>
        ''' Fills the row's bound slots from the current RepeaterItem. The item's DataItem is
        ''' indexed by column name through late binding. The data source rows must expose ADVICEDATE
        ''' and ADVICE, and a missing column throws during binding.
        ''' </summary>
        Public Sub __DataBind__control475(ByVal sender As Object, ByVal e As EventArgs)
            Dim item As RepeaterItem
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            item = CType(literal.BindingContainer, RepeaterItem)
            ' ItemIndex is zero-based, so the first row shows 1 and the fifth shows 5. Numbering
            ' follows item order, so alternating items would share the same counter.
            literal.SetDataBoundString(0, Convert.ToString(item.ItemIndex + 1, CultureInfo.CurrentCulture))
            ' Convert.ToString turns DBNull into an empty string, so a missing date leaves the
            ' cell blank instead of failing. HtmlEncode makes text such as "<b>" display literally
            ' rather than as markup.
            literal.SetDataBoundString(1, HttpUtility.HtmlEncode(Convert.ToString(item.DataItem("ADVICEDATE"), CultureInfo.CurrentCulture)))
            ' The advice text is encoded the same way. The hidden field below keeps the unencoded
            ' copy.
            literal.SetDataBoundString(2, HttpUtility.HtmlEncode(Convert.ToString(item.DataItem("ADVICE"), CultureInfo.CurrentCulture)))
        End Sub

        ''' <summary>
        ''' A per-row selection checkbox hidden with display:none. Each item is its own naming
        ''' container, so the repeated ID chkSelect gets a distinct client ID per row. Its Checked
        ''' state can still be read after postback.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control476() As CheckBox
            Dim checkBox As New CheckBox()
            checkBox.TemplateControl = Me
            checkBox.ApplyStyleSheetSkin(Me)
            checkBox.ID = "chkSelect"
            CType(checkBox, IAttributeAccessor).SetAttribute("Style", "display: none;")
            Return checkBox
        End Function

        ''' <summary>
        ''' A per-row hidden field that carries the advice text. Its DataBinding handler fills the
        ''' value whenever the repeater binds.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control477() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidOtherIPAdvice"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control477
            Return hidden
        End Function

        ''' <summary>
        ''' Stores the raw ADVICE value, without HTML encoding, in the hidden field. Whatever reads
        ''' it gets the original string, and DBNull becomes an empty string.
        ''' </summary>
        Public Sub __DataBinding__control477(ByVal sender As Object, ByVal e As EventArgs)
            Dim item As RepeaterItem
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            item = CType(hidden.BindingContainer, RepeaterItem)
            hidden.Value = Convert.ToString(item.DataItem("ADVICE"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Item template body. The order is fixed: the row literal opens the fourth cell, the
        ''' checkbox and hidden field go inside it, and the closing literal ends the cell and row.
        ''' Reordering these calls would place the controls outside the table cell.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control474(ByVal __ctrl As Control)
            ' The template runs once per repeater item, so each row gets new literal, checkbox and
            ' hidden instances.
            Dim literal As DataBoundLiteralControl = __BuildControl__control475()
            Dim selectBox As CheckBox
            Dim adviceHidden As HtmlInputHidden
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(literal)
            selectBox = __BuildControl__control476()
            parser.AddParsedSubObject(selectBox)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            adviceHidden = __BuildControl__control477()
            parser.AddParsedSubObject(adviceHidden)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            "))
        End Sub

        ''' <summary>
        ''' Footer template: closes the table that the header and item rows build.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control478(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </table>" & vbCrLf & "                                            "))
        End Sub

        ''' <summary>
        ''' Builds the IP other-advice repeater and assigns it to its page field. No data source is
        ''' set here, so rows appear only after code-behind assigns one and calls DataBind.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlrptIPOtherAdvice() As Repeater
            Dim repeater As New Repeater()
            rptIPOtherAdvice = repeater
            repeater.TemplateControl = Me
            repeater.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control473))
            repeater.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control474))
            repeater.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control478))
            repeater.ID = "rptIPOtherAdvice"
            Return repeater
        End Function

        ''' <summary>
        ''' Red label for the IP advice area, starting with only whitespace as content. Any message
        ''' it shows must be set later, for example through InnerText, which replaces the parsed
        ''' literal.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControllblIpNoAdvice() As HtmlGenericControl
            Dim label As New HtmlGenericControl("label")
            lblIpNoAdvice = label
            label.TemplateControl = Me
            label.ID = "lblIpNoAdvice"
            CType(label, IAttributeAccessor).SetAttribute("style", "color: red; font-size: 17px;")
            Dim parser As IParserAccessor = CType(label, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            Return label
        End Function

        ''' <summary>
        ''' Matching red label for the OP advice area, which is also empty until code sets its
        ''' content.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControllblOPNoAdvice() As HtmlGenericControl
            Dim label As New HtmlGenericControl("label")
            lblOPNoAdvice = label
            label.TemplateControl = Me
            label.ID = "lblOPNoAdvice"
            CType(label, IAttributeAccessor).SetAttribute("style", "color: red; font-size: 17px;")
            Dim parser As IParserAccessor = CType(label, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                      "))
            Return label
        End Function

        ''' <summary>
        ''' Plain label whose content starts empty and is meant to be filled by code-behind through
        ''' the lblOPdate field.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControllblOPdate() As HtmlGenericControl
            Dim label As New HtmlGenericControl("label")
            lblOPdate = label
            label.TemplateControl = Me
            label.ID = "lblOPdate"
            Dim parser As IParserAccessor = CType(label, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            Return label
        End Function

        ''' <summary>
        ''' Despite the field name, this is a div. pre-wrap keeps both spaces and line breaks of the
        ''' text placed in it, and the pointer cursor marks it as clickable.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControllblOpAdvice() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            lblOpAdvice = div
            div.TemplateControl = Me
            div.ID = "lblOpAdvice"
            CType(div, IAttributeAccessor).SetAttribute("style", "white-space: pre-wrap;cursor:pointer;")
            Return div
        End Function

        ''' <summary>
        ''' A single visible checkbox, not inside a repeater, so its ID stays chkOPSelect within the
        ''' page's naming scope.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlchkOPSelect() As CheckBox
            Dim checkBox As New CheckBox()
            chkOPSelect = checkBox
            checkBox.TemplateControl = Me
            checkBox.ApplyStyleSheetSkin(Me)
            checkBox.ID = "chkOPSelect"
            Return checkBox
        End Function

        ''' <summary>
        ''' Starts hidden with display:none and has type button. It needs script or server code to
        ''' make it visible, and clicking it does not submit the form.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtnrptOtherAdvice() As HtmlInputButton
            Dim button As New HtmlInputButton()
            btnrptOtherAdvice = button
            button.TemplateControl = Me
            CType(button, IAttributeAccessor).SetAttribute("type", "button")
            CType(button, IAttributeAccessor).SetAttribute("class", "NewButton")
            button.Value = "Repeat Advices"
            button.ID = "btnrptOtherAdvice"
            CType(button, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return button
        End Function

        ''' <summary>
        ''' Close button of type button, so it does not post the form. The fixed width and right
        ''' margin place it beside the Repeat Advices button.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtnOtherClose() As HtmlInputButton
            Dim button As New HtmlInputButton()
            btnOtherClose = button
            button.TemplateControl = Me
            CType(button, IAttributeAccessor).SetAttribute("type", "button")
            CType(button, IAttributeAccessor).SetAttribute("class", "NewButton")
            button.Value = "Close"
            button.ID = "btnOtherClose"
            CType(button, IAttributeAccessor).SetAttribute("style", "margin-right: 23px;width: 85px;")
            Return button
        End Function

        ''' <summary>
        ''' Content template of Updatepanelother. It interleaves the advice textbox, the buttons,
        ''' the hidden field, the IP advice repeater with its labels, and the OP advice controls
        ''' with literal markup. Static markup between the server controls comes partly from inline
        ''' literals and partly from the page's string resource, so the emitted HTML depends on this
        ''' exact call order.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control472(ByVal __ctrl As Control)
            Dim otherAdvices As HtmlTextArea
            Dim opSelect As CheckBox
            Dim repeatAdvice, otherClose, opOtherAdvice As HtmlInputButton
            Dim otherAdviceHidden As HtmlInputHidden
            Dim showPrint As HtmlButton
            Dim ipOtherAdvice As Repeater
            Dim ipNoAdvice, opNoAdvice, opDate, opAdvice As HtmlGenericControl
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(27038, 616, True))
            otherAdvices = __BuildControltxtOtherAdvices()
            parser.AddParsedSubObject(otherAdvices)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td  align=""left"" nowrap style=""width: 20%;vertical-align:middle;"">" & vbCrLf & "                                        "))
            opOtherAdvice = __BuildControlbtnOpotheradv()
            parser.AddParsedSubObject(opOtherAdvice)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            otherAdviceHidden = __BuildControlhidotheradvice()
            parser.AddParsedSubObject(otherAdviceHidden)
            ' btnShowDrugStatus is plain literal markup, not a server control. It has no page
            ' field and cannot be reached from server code; only client script can use it.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <input type=""button"" id=""btnShowDrugStatus"" value=""Drug Status"" class=""NewButton"" />" & vbCrLf & "                                        "))
            showPrint = __BuildControlbtnShowPrint()
            parser.AddParsedSubObject(showPrint)
            ' The resource-based literal here supplies the markup between the print button and the
            ' IP advice repeater.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(27654, 2457, True))
            ipOtherAdvice = __BuildControlrptIPOtherAdvice()
            parser.AddParsedSubObject(ipOtherAdvice)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            ' The IP no-advice label follows the repeater inside the same container, which the
            ' next literal closes.
            ipNoAdvice = __BuildControllblIpNoAdvice()
            parser.AddParsedSubObject(ipNoAdvice)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </div>" & vbCrLf & "                                     "))
            opNoAdvice = __BuildControllblOPNoAdvice()
            parser.AddParsedSubObject(opNoAdvice)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(30111, 1181, True))
            opDate = __BuildControllblOPdate()
            parser.AddParsedSubObject(opDate)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td style=""text-align: left;"">" & vbCrLf & "                                                    " & vbCrLf & "                                                    "))
            opAdvice = __BuildControllblOpAdvice()
            parser.AddParsedSubObject(opAdvice)
            ' Static markup from the resource separates the OP advice text from its selection
            ' checkbox.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31292, 289, True))
            opSelect = __BuildControlchkOPSelect()
            parser.AddParsedSubObject(opSelect)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31581, 503, True))
            repeatAdvice = __BuildControlbtnrptOtherAdvice()
            parser.AddParsedSubObject(repeatAdvice)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            otherClose = __BuildControlbtnOtherClose()
            parser.AddParsedSubObject(otherClose)
            ' The closing literal ends two divs, matching containers opened by the earlier
            ' resource-based markup.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </div>" & vbCrLf & vbCrLf & "                            </div>" & vbCrLf & "                        "))
        End Sub

        ''' <summary>
        ''' Builds Updatepanelother in Conditional mode with no triggers of its own. It therefore
        ''' re-renders only when a child control posts back or server code calls Update on the field
        ''' stored here.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlUpdatepanelother() As UpdatePanel
            Dim panel As New UpdatePanel()
            Updatepanelother = panel
            panel.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control472))
            panel.ID = "Updatepanelother"
            panel.UpdateMode = UpdatePanelUpdateMode.Conditional
            Return panel
        End Function

        ''' <summary>
        ''' Bottom container that wraps Updatepanelother. With min-height 50px below the declared
        ''' 58px, the div renders 58px tall.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDivBottomSave() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            DivBottomSave = div
            div.ID = "DivBottomSave"
            CType(div, IAttributeAccessor).SetAttribute("class", "LGBorder")
            CType(div, IAttributeAccessor).SetAttribute("style", "height: 58px; min-height: 50px;")
            ' The panel is created only after the div's attributes are set and is added between
            ' two whitespace literals.
            Dim otherPanel As UpdatePanel
            Dim parser As IParserAccessor = CType(div, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            otherPanel = __BuildControlUpdatepanelother()
            parser.AddParsedSubObject(otherPanel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            Return div
        End Function

        ''' <summary>
        ''' A hidden input whose value posts with the form. Server code uses the hdnOpnKey field to
        ''' carry a value between browser and page.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnOpnKey() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hdnOpnKey = hidden
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnOpnKey"
            Return hidden
        End Function

        ''' <summary>
        ''' Hidden input exposed through the hidgeneric field. Its value round-trips on every full
        ''' or partial postback that includes it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhidgeneric() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidgeneric = hidden
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidgeneric"
            Return hidden
        End Function

        ''' <summary>
        ''' With UseSubmitBehavior False, the button renders as type button and posts back through
        ''' script. Enter in a text field does not trigger it, but its server Click event still
        ''' fires.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtPreview() As Button
            Dim button As New Button()
            btPreview = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "btPreview"
            button.CssClass = "NewButton"
            button.Text = "Preview"
            CType(button, IAttributeAccessor).SetAttribute("Style", "width: 75px;height:30px;")
            ' Turning this back on would render a submit button, which can then fire on Enter in
            ' any field of the form.
            button.UseSubmitBehavior = False
            Return button
        End Function

        ''' <summary>
        ''' Save button configured like Preview, posting through script instead of submitting.
        ''' "[Alt+S]" is only caption text; no access key is set here.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtSave() As Button
            Dim button As New Button()
            btSave = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "btSave"
            button.CssClass = "NewButton"
            button.Text = "Save [Alt+S]"
            CType(button, IAttributeAccessor).SetAttribute("style", "height:30px;")
            button.UseSubmitBehavior = False
            Return button
        End Function

        ''' <summary>
        ''' Hidden input exposed as hdnAutoPrescSelection. Its value is read and written only
        ''' through the field or client script.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnAutoPrescSelection() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hdnAutoPrescSelection = hidden
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnAutoPrescSelection"
            Return hidden
        End Function

        ''' <summary>
        ''' Hidden input exposed as hdnAutoCalculation. Like the other hidden inputs here, it sets
        ''' its type attribute explicitly and has no initial value.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnAutoCalculation() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hdnAutoCalculation = hidden
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnAutoCalculation"
            Return hidden
        End Function

        ''' <summary>
        ''' Hidden input exposed as hdnDrugMarkWithouttime, posted back with the form.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnDrugMarkWithouttime() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hdnDrugMarkWithouttime = hidden
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnDrugMarkWithouttime"
            Return hidden
        End Function

        ''' <summary>
        ''' Hidden input exposed as hdnFilterOption, posted back with the form.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnFilterOption() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hdnFilterOption = hidden
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnFilterOption"
            Return hidden
        End Function

        ''' <summary>
        ''' Hidden input exposed as hdnOnceOnly, posted back with the form.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnOnceOnly() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hdnOnceOnly = hidden
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnOnceOnly"
            Return hidden
        End Function

        ''' <summary>
        ''' Hidden input exposed as hdnCVSlno. Its ID must stay unique on the page for client script
        ''' lookups by ID to find it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnCVSlno() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hdnCVSlno = hidden
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnCVSlno"
            Return hidden
        End Function
    End Class
End Namespace
