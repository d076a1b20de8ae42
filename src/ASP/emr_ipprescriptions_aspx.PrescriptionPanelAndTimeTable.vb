Option Explicit On

Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class emr_ipprescriptions_aspx
        Inherits Global.EMR_IPPrescriptions

        ''' <summary>
        ''' Builds server controls for the page and links them into its control tree. Each
        ''' __BuildControl function creates one control, stores it in the matching page field where
        ''' there is one, sets its ID and raw attributes, and returns it to a parent builder that
        ''' adds it with AddParsedSubObject. The order of those calls is the render order. Static
        ''' markup sits between the controls, either as inline LiteralControl text or as slices of
        ''' the page's string resource. updPanel1 gets __BuildControl__control5 as its content
        ''' template and eight async-postback triggers from __BuildControl__control324, and
        ''' UpdatePanel3 wraps a hidden fixed-position div. The last builders are row templates
        ''' whose hidden fields and text box are filled from "ItemCode" and "FreqTime" during data
        ''' binding, plus a closing row with an "AddRow" command button.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControldivPrescPreview() As HtmlGenericControl
            ' The new div goes into the page field before any children are added, so page code can
            ' reach the preview container by name. The other builders here use the same steps:
            ' create, assign, configure, return.
            Dim ctrl As New HtmlGenericControl("div")
            divPrescPreview = ctrl
            ' Makes this page the control's template owner, which the control uses when it
            ' resolves relative paths.
            ctrl.TemplateControl = Me
            ctrl.ID = "divPrescPreview"
            ' SetAttribute writes these values into the rendered tag as they are. Because of
            ' display:none, the preview is sent to the browser but stays invisible until its style
            ' is changed after rendering.
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display: none; top: 8%;height:90vh;")
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "LGBorder ")
            ' Each AddParsedSubObject call appends one child, so the preview renders its parts in
            ' exactly the order of the calls below.
            Dim parser As IParserAccessor = ctrl
            ' Static markup comes from slices of the page's string resource, given as offset and
            ' length. The slices run back to back: 11957 plus 1369 gives 13326, where the next
            ' slice starts.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11957, 1369, True))
            ' Each label builder is called between two markup slices, so every label lands inside
            ' the surrounding static layout rather than after it.
            parser.AddParsedSubObject(__BuildControllblPreviewPatNo())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13326, 331, True))
            parser.AddParsedSubObject(__BuildControllblPreviewPatName())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13657, 445, True))
            parser.AddParsedSubObject(__BuildControllblPreviewAddress())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14102, 309, True))
            parser.AddParsedSubObject(__BuildControllblGenderAge())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14411, 312, True))
            parser.AddParsedSubObject(__BuildControllblPreviewAdmitDate())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14723, 467, True))
            parser.AddParsedSubObject(__BuildControllblPreviewMobile())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(15190, 312, True))
            parser.AddParsedSubObject(__BuildControllblPreviewAdmitDate1())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(15502, 465, True))
            parser.AddParsedSubObject(__BuildControllblPreviewHome())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(15967, 305, True))
            parser.AddParsedSubObject(__BuildControllblDocName())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(16272, 443, True))
            parser.AddParsedSubObject(__BuildControllblPreviewEmail())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(16715, 440, True))
            ' The prescription, other-advice and special-care blocks are separated by literal
            ' "Clear" divs, so each block starts on its own line below the one before.
            parser.AddParsedSubObject(__BuildControldivPrescriptions())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    <div class=""Clear"">" & vbCrLf & "                                    </div>" & vbCrLf & "                                    "))
            parser.AddParsedSubObject(__BuildControldivotheradvice())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    <div class=""Clear"">" & vbCrLf & "                                    </div>" & vbCrLf & "                                    "))
            parser.AddParsedSubObject(__BuildControldivSpecialCare())
            ' This slice (17155 plus 629 ends at 17784) closes the preview. The next slice in
            ' __BuildControl__control5 starts at that point.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17155, 629, True))
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden flag that renders as "N" on the first request. On postback the posted value
        ''' replaces it, so the server reads whatever value the browser last set.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhidAutoChange() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            hidAutoChange = ctrl
            ctrl.TemplateControl = Me
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.Value = "N"
            ctrl.ID = "hidAutoChange"
            Return ctrl
        End Function

        ''' <summary>
        ''' The button is rendered but kept invisible by display:none, so it exists in the page
        ''' without taking up visible space.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlbtnItemClockImage() As HtmlInputButton
            Dim ctrl As New HtmlInputButton()
            btnItemClockImage = ctrl
            ctrl.TemplateControl = Me
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            ctrl.ID = "btnItemClockImage"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Content template of updPanel1. CompiledTemplateBuilder calls it when the panel
        ''' instantiates its template, so everything added here is re-rendered whenever that panel
        ''' refreshes.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control5(__ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            ' These whitespace literals only keep the markup indentation; they do not change the
            ' layout.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlhdnChanged())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlhdnItemindex())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlhdnMode())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlhdnErx())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlhdnAllergyDisplay())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlbtnInserttemplate())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlhidRepeatGeneric())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlhidRepeatGencode())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlhdnHideScheduleTime())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlhdnStopMode())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlhdnItemEdited())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlhdnremReason())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlHidden1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlHidden2())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlhdnActMedRptRsn())
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlhdnDisconReason())
            parser.AddParsedSubObject(New LiteralControl("                               " & vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlrptItemSelection())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlhdnPrevsCheckvalidation())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlhidPending())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlhidSave())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlhidDefaultUOM())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlhidIsHideColumn())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlhidIsmandatColumns())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlhidSosPeriodHrs())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlhidControllDrugHrs())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlhdnMaxVsnOrder())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlhdnVsnOrderMulti())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlhdnOnceOnlyItem())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControldivTaperedFrequency())
            ' Resource slice 17784 plus 266 continues directly from the preview's last slice and
            ' ends at 18050, where the slice after rptChildTime begins.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17784, 266, True))
            parser.AddParsedSubObject(__BuildControlImageButton1())
            ' This closing div matches an opening tag written earlier in the sequence. The tags
            ' only balance when the literals are read together, so editing one means checking the
            ' others.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </div>" & vbCrLf & "                                    "))
            parser.AddParsedSubObject(__BuildControlrptChildTime())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(18050, 497, True))
            parser.AddParsedSubObject(__BuildControltxtDosageDesc())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            parser.AddParsedSubObject(__BuildControlhidFreqFMcode())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            parser.AddParsedSubObject(__BuildControlbtnDosageSetting())
            ' divOverlayAdvice is plain literal HTML, not a server control. Server code cannot
            ' reach it by ID; only the rendered page can.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </div>" & vbCrLf & "                                 <div id=""divOverlayAdvice"" class=""ui-widget-overlay ui-front"" style=""display: none;"">" & vbCrLf & "                                </div>" & vbCrLf & "                                "))
            ' The preview popup is built inside this template, so its labels are re-rendered along
            ' with updPanel1 on async postbacks.
            parser.AddParsedSubObject(__BuildControldivPrescPreview())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlhidAutoChange())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
            parser.AddParsedSubObject(__BuildControlbtnItemClockImage())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        End Sub

        ''' <summary>
        ''' Each trigger makes the named control's event refresh updPanel1 through an async
        ''' postback. EventName must be an event that control actually exposes: ServerClick for HTML
        ''' server buttons, Click for web-control buttons.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control325() As AsyncPostBackTrigger
            Dim trigger As New AsyncPostBackTrigger()
            trigger.ControlID = "btnRepeatSelected"
            trigger.EventName = "ServerClick"
            Return trigger
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control326() As AsyncPostBackTrigger
            Dim trigger As New AsyncPostBackTrigger()
            trigger.ControlID = "btnRepeatAll"
            trigger.EventName = "ServerClick"
            Return trigger
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control327() As AsyncPostBackTrigger
            Dim trigger As New AsyncPostBackTrigger()
            trigger.ControlID = "btnEventHistory"
            trigger.EventName = "ServerClick"
            Return trigger
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control328() As AsyncPostBackTrigger
            Dim trigger As New AsyncPostBackTrigger()
            trigger.ControlID = "btnPrevious"
            trigger.EventName = "ServerClick"
            Return trigger
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control329() As AsyncPostBackTrigger
            Dim trigger As New AsyncPostBackTrigger()
            ' btSave is wired through Click, not ServerClick, so it is expected to be a
            ' web-control button.
            trigger.ControlID = "btSave"
            trigger.EventName = "Click"
            Return trigger
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control330() As AsyncPostBackTrigger
            Dim trigger As New AsyncPostBackTrigger()
            trigger.ControlID = "btnDischargeMed"
            trigger.EventName = "ServerClick"
            Return trigger
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control331() As AsyncPostBackTrigger
            Dim trigger As New AsyncPostBackTrigger()
            trigger.ControlID = "btnOPPrescriptions"
            trigger.EventName = "ServerClick"
            Return trigger
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control332() As AsyncPostBackTrigger
            Dim trigger As New AsyncPostBackTrigger()
            trigger.ControlID = "btPreview"
            trigger.EventName = "Click"
            Return trigger
        End Function

        ''' <summary>
        ''' Adds all eight triggers to the panel's Triggers collection. At run time, a trigger whose
        ''' ControlID cannot be found makes the UpdatePanel throw.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control324(__ctrl As UpdatePanelTriggerCollection)
            __ctrl.Add(__BuildControl__control325())
            __ctrl.Add(__BuildControl__control326())
            __ctrl.Add(__BuildControl__control327())
            __ctrl.Add(__BuildControl__control328())
            __ctrl.Add(__BuildControl__control329())
            __ctrl.Add(__BuildControl__control330())
            __ctrl.Add(__BuildControl__control331())
            __ctrl.Add(__BuildControl__control332())
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlupdPanel1() As UpdatePanel
            Dim ctrl As New UpdatePanel()
            updPanel1 = ctrl
            ' The template is stored as a delegate and not built yet. The panel runs
            ' __BuildControl__control5 into its own content container when it creates its
            ' children.
            ctrl.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control5))
            ctrl.ID = "updPanel1"
            ' Conditional mode re-renders this panel only when one of its triggers fires, a child
            ' control posts back, or Update is called. Other async postbacks leave its content
            ' unchanged.
            ctrl.UpdateMode = UpdatePanelUpdateMode.Conditional
            ' Passes the panel's own Triggers collection to be filled, so the triggers exist
            ' before the panel registers them with the script manager.
            __BuildControl__control324(ctrl.Triggers)
            Return ctrl
        End Function

        ''' <summary>
        ''' Fixed-position box, 300px wide and hidden by display:none. Its whole content is one
        ''' resource slice, 18547 plus 846.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControldivinsulinDescOld() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("div")
            divinsulinDescOld = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "divinsulinDescOld"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "LGShadow LGBorder")
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "position: fixed; top: 25%; left: 29%; display: none; z-index: 1; width: 300px;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(18547, 846, True))
            Return ctrl
        End Function

        ''' <summary>
        ''' Template for UpdatePanel3. Apart from whitespace literals, its only child is the insulin
        ''' description div.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control333(__ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            parser.AddParsedSubObject(__BuildControldivinsulinDescOld())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "  " & vbCrLf & "                    "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlUpdatePanel3() As UpdatePanel
            Dim ctrl As New UpdatePanel()
            UpdatePanel3 = ctrl
            ' No UpdateMode is set, so UpdatePanel3 keeps the default Always and re-renders on
            ' every async postback on the page.
            ctrl.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control333))
            ctrl.ID = "UpdatePanel3"
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden field that starts with an empty value. Unlike most builders here it sets no
        ''' TemplateControl.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnFreqset() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            hdnFreqset = ctrl
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.Value = ""
            ctrl.ID = "hdnFreqset"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtInsulinDosage() As HtmlTextArea
            Dim ctrl As New HtmlTextArea()
            txtInsulinDosage = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "txtInsulinDosage"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 96%; min-height: 71px; margin-left: 1px;")
            ' The class "Mandatory" is only written into the tag here; no validation is attached
            ' on the server side.
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "Mandatory")
            Return ctrl
        End Function

        ''' <summary>
        ''' Template made of a single resource slice, 19393 plus 390, which starts where the insulin
        ''' div's slice ends (18547 plus 846).
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control335(__ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(19393, 390, True))
        End Sub

        ''' <summary>
        ''' Builds a fresh hidden field for each repeater row. It is not stored in a page field,
        ''' because there is one instance per row; use FindControl on the row to reach it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control337() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnFreqId"
            ' The value is filled only when DataBinding fires on this row. On a postback without
            ' rebinding, the field keeps the value that was posted back.
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control337
            Return ctrl
        End Function

        ''' <summary>
        ''' ItemIndex is zero-based, so adding one gives a 1-based row number. For example, the
        ''' third row has index 2 and gets "3".
        ''' </summary>
        Public Sub __DataBinding__control337(sender As Object, e As EventArgs)
            Dim hidden As HtmlInputHidden = DirectCast(sender, HtmlInputHidden)
            ' BindingContainer must be a RepeaterItem. If this template is used in any other
            ' container, the DirectCast throws.
            Dim container As RepeaterItem = DirectCast(hidden.BindingContainer, RepeaterItem)
            hidden.Value = Convert.ToString(container.ItemIndex + 1, CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control338() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnItemCode"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control338
            Return ctrl
        End Function

        ''' <summary>
        ''' DataItem is read through late binding, so the bound row object must accept a column name
        ''' as its default index, as a DataRowView does.
        ''' </summary>
        Public Sub __DataBinding__control338(sender As Object, e As EventArgs)
            Dim hidden As HtmlInputHidden = DirectCast(sender, HtmlInputHidden)
            Dim container As RepeaterItem = DirectCast(hidden.BindingContainer, RepeaterItem)
            ' Convert.ToString returns an empty string for Nothing or DBNull, so a missing
            ' ItemCode renders as an empty hidden value instead of failing.
            hidden.Value = Convert.ToString(container.DataItem("ItemCode"), CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control339() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            ctrl.TemplateControl = Me
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 80%")
            ctrl.ID = "txtInsFreqTime"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control339
            Return ctrl
        End Function

        ''' <summary>
        ''' Loads the row's "FreqTime" column into an editable text box. The value the user types is
        ''' posted back and can be read from that row.
        ''' </summary>
        Public Sub __DataBinding__control339(sender As Object, e As EventArgs)
            Dim textBox As HtmlInputText = DirectCast(sender, HtmlInputText)
            Dim container As RepeaterItem = DirectCast(textBox.BindingContainer, RepeaterItem)
            textBox.Value = Convert.ToString(container.DataItem("FreqTime"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Row template: one table row whose single cell holds the row number, item code and time
        ''' box. The IDs repeat on every row, but each RepeaterItem is a naming container, so the
        ''' client IDs stay unique.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control336(__ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
            parser.AddParsedSubObject(__BuildControl__control337())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            parser.AddParsedSubObject(__BuildControl__control338())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            parser.AddParsedSubObject(__BuildControl__control339())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                    "))
        End Sub

        ''' <summary>
        ''' This hidden field has no data binding handler, so it renders empty until something else
        ''' sets it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control341() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdn_FooterdFreqId"
            Return ctrl
        End Function

        ''' <summary>
        ''' Empty text box in the closing row for entering a new time. It is not bound to any data
        ''' item.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control342() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            ctrl.TemplateControl = Me
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.ID = "txt_FooterFreqTime"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 80%")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control343() As ImageButton
            ' ApplyStyleSheetSkin runs before the properties below are set, so any explicit value
            ' here overrides the same value from a theme skin.
            Dim ctrl As New ImageButton()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ImageUrl = "../Img/add_fd.png"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "padding: 2px")
            ' Clicking raises a Command event named "AddRow", which bubbles up to the containing
            ' data control's command handler where the name is checked.
            ctrl.CommandName = "AddRow"
            ctrl.CssClass = "NewButton listingBtn"
            ctrl.ID = "ImagebtnAdd"
            ctrl.ToolTip = "Add Item"
            ' TabIndex is a Short, which is why the literal has the S suffix.
            ctrl.TabIndex = 15S
            Return ctrl
        End Function

        ''' <summary>
        ''' Closing row template. Its last literal closes the table, so the opening table tag must
        ''' come from markup rendered before the rows.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control340(__ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
            parser.AddParsedSubObject(__BuildControl__control341())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            parser.AddParsedSubObject(__BuildControl__control342())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
            parser.AddParsedSubObject(__BuildControl__control343())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        </table>" & vbCrLf & "                                    "))
        End Sub
    End Class
End Namespace
