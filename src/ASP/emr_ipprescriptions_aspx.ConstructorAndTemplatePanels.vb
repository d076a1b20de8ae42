Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Partial Public Class emr_ipprescriptions_aspx
        Inherits Global.EMR_IPPrescriptions

        ''' <summary>
        ''' Shared flag set by the first instance of this page class after the string resource and
        ''' file dependency list are filled. Because it is Shared, every later instance in the same
        ''' application domain skips that one-time setup.
        ''' </summary>
        Private Shared __initialized As Boolean

        ''' <summary>
        ''' Holds the page's string resource, read once in the constructor. The
        ''' CreateResourceBasedLiteralControl calls below cut static markup out of it by offset and
        ''' length.
        ''' </summary>
        Private Shared __stringResource As Object

        ''' <summary>
        ''' Wrapped list of the page's two source files. It is built once from the virtual paths in
        ''' the constructor and reused by every later instance.
        ''' </summary>
        Private Shared __fileDependencies As Object

        ''' <summary>
        ''' The constructor sets the virtual path, runs the one-time shared setup guarded by
        ''' __initialized, and then raises the script timeout. The timeout is set on every
        ''' construction, not only the first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            ' The virtual path is assigned before the shared setup runs, so it is already in place
            ' when ReadStringResource and GetWrappedFileDependencies are called on this instance.
            Me.AppRelativeVirtualPath = "~/EMR/IPPrescriptions.aspx"
            ' The setup runs only while __initialized is False. The flag is assigned last, after
            ' both shared fields, so within a thread it never reads True before they are filled.
            If Not emr_ipprescriptions_aspx.__initialized Then
                emr_ipprescriptions_aspx.__stringResource = Me.ReadStringResource()
                ' Dim dependencies(1) declares an upper bound of 1, so the array holds exactly two
                ' entries: the markup file at index 0 and its code file at index 1.
                Dim dependencies(1) As String
                dependencies(0) = "~/EMR/IPPrescriptions.aspx"
                dependencies(1) = "~/EMR/IPPrescriptions.aspx.vb"
                emr_ipprescriptions_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                emr_ipprescriptions_aspx.__initialized = True
            End If
            ' Server.ScriptTimeout is measured in seconds, so 30,000,000 lets a request run for
            ' about 347 days (30,000,000 / 86,400 ≈ 347.2) before the runtime ends it.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False turns off the automatic wiring of page event handlers by method name,
        ''' such as Page_Load. Any page events must be attached explicitly, for example with Handles
        ''' clauses.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Creates the page's ScriptManager and stores it in ScriptManager1. The UpdateProgress and
        ''' the two UpdatePanel controls built below rely on a ScriptManager being present on the
        ''' page.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlScriptManager1() As System.Web.UI.ScriptManager
            Dim ctrl As New System.Web.UI.ScriptManager()
            Me.ScriptManager1 = ctrl
            ctrl.ID = "ScriptManager1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Template body for updateProgress1. It is called with the progress container each time
        ''' the template is instantiated, and adds one static literal that draws a "Working...Please
        ''' Wait..." box offset 40px from the top.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control2(ByVal __ctrl As System.Web.UI.Control)
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                <div class=""divLoadStatus"" style=""top: 40px"">" & vbCrLf & "                    Working...Please Wait..." & vbCrLf & "                </div>" & vbCrLf & "            "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlupdateProgress1() As System.Web.UI.UpdateProgress
            Dim ctrl As New System.Web.UI.UpdateProgress()
            Me.updateProgress1 = ctrl
            ' Wrapping the method in a CompiledTemplateBuilder defers building the progress
            ' content until the UpdateProgress instantiates its template. Until then no child
            ' controls exist for it.
            ctrl.ProgressTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control2))
            ctrl.ID = "updateProgress1"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the first of three checkboxes placed inside UpdatePanel5. The field is assigned
        ''' before any property is set, so the page field and the control added to the tree are the
        ''' same object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlchkDispAllGeneric() As System.Web.UI.HtmlControls.HtmlInputCheckBox
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlInputCheckBox()
            Me.chkDispAllGeneric = ctrl
            ctrl.TemplateControl = Me
            ' Setting type through IAttributeAccessor stores it in the control's attribute
            ' collection, so it renders as a checkbox input.
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkDispAllGeneric"
            ctrl.ID = "chkDispAllGeneric"
            Return ctrl
        End Function

        ''' <summary>
        ''' Built like chkDispAllGeneric. It is inserted second in UpdatePanel5's template, after
        ''' the resource slice that starts at offset 736.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlchkDispAllMedicine() As System.Web.UI.HtmlControls.HtmlInputCheckBox
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlInputCheckBox()
            Me.chkDispAllMedicine = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkDispAllMedicine"
            ctrl.ID = "chkDispAllMedicine"
            Return ctrl
        End Function

        ''' <summary>
        ''' Third checkbox, built the same way. It is inserted after the slice that starts at offset
        ''' 1264.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlchkDispAllFrequency() As System.Web.UI.HtmlControls.HtmlInputCheckBox
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlInputCheckBox()
            Me.chkDispAllFrequency = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.Name = "chkDispAllFrequency"
            ctrl.ID = "chkDispAllFrequency"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds a span with an inline orange-red pill style: hue 14, saturation 99%, lightness
        ''' 51%, 5px padding and a 17px corner radius. It gets no child content here, so it renders
        ''' empty until text is assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlspRefReqBy() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("span")
            Me.spRefReqBy = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "spRefReqBy"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "font-size: 1.2em; background-color: hsl(14, 99%, 51%); padding: 5px; border-radius: 17px;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds a plain label element, not a Label web control. Its caption "Maximum Credit Limit
        ''' :" is a fixed literal child, so there is no server-side Text property to change it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControllblcapMaxCredit() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("label")
            Me.lblcapMaxCredit = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "lblcapMaxCredit"
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                Maximum Credit Limit :"))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the Label that displays the maximum credit limit. It starts as "0.00" and carries
        ''' the hideclass CSS class plus a bold inline style.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControllblMaxCreditLimit() As System.Web.UI.WebControls.Label
            Dim ctrl As New System.Web.UI.WebControls.Label()
            Me.lblMaxCreditLimit = ctrl
            ctrl.TemplateControl = Me
            ' The skin is applied before ID, CssClass and the style attribute are set, so these
            ' explicit values override anything the page's stylesheet theme supplies.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "lblMaxCreditLimit"
            ctrl.CssClass = "hideclass"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "font-weight: bold")
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            ' When a Label has no other child controls, it takes a parsed literal as its Text. The
            ' label therefore starts out showing "0.00".
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("0.00"))
            Return ctrl
        End Function

        ''' <summary>
        ''' Built the same way as lblMaxCreditLimit, but with dark red text and no literal child.
        ''' Its Text stays empty until assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControllblremaining() As System.Web.UI.WebControls.Label
            Dim ctrl As New System.Web.UI.WebControls.Label()
            Me.lblremaining = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "lblremaining"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "color: #920707")
            Return ctrl
        End Function

        ''' <summary>
        ''' Starts with Text "0.00" like lblMaxCreditLimit. The inline display:none keeps it out of
        ''' view, while its value is still rendered into the page markup.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControllblRemngAmnt() As System.Web.UI.WebControls.Label
            Dim ctrl As New System.Web.UI.WebControls.Label()
            Me.lblRemngAmnt = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "lblRemngAmnt"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "font-weight: bold; display:none;")
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("0.00"))
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden input with no initial Value. Like the other hidden inputs here, whatever the
        ''' browser holds in it is posted back with the form and can be read through the field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdnpreapproval() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.hdnpreapproval = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnpreapproval"
            Return ctrl
        End Function

        ''' <summary>
        ''' hidpreamount, hidTotalCredit and hidTotalRemaning all start at "0.00", the same initial
        ''' text as the visible amount labels above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhidpreamount() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.hidpreamount = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidpreamount"
            ctrl.Value = "0.00"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhidTotalCredit() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.hidTotalCredit = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidTotalCredit"
            ctrl.Value = "0.00"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhidTotalRemaning() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.hidTotalRemaning = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidTotalRemaning"
            ctrl.Value = "0.00"
            Return ctrl
        End Function

        ''' <summary>
        ''' hidDecimal gets no initial Value, so it posts back empty unless something fills it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhidDecimal() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.hidDecimal = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidDecimal"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds a div styled as a button: class NewButton, floated right and 88px wide. Its
        ''' content is an image followed by the word Template.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlbtnPrescTemplate() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.btnPrescTemplate = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "btnPrescTemplate"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: right;width: 88px;color:Black;")
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton")
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            ' The image path is relative to the page's folder: one level up, then into Img.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("<img src=""../Img/Template.png"">" & vbCrLf & "                                                Template"))
            Return ctrl
        End Function

        ''' <summary>
        ''' Content template for UpdatePanel5. Each AddParsedSubObject call appends to the
        ''' container, so call order is render order, with static markup slices from the string
        ''' resource alternating with the controls built above. The slices run back to back:
        ''' 0+736=736, 736+528=1264, 1264+528=1792, 1792+402=2194 and 2194+302=2496. Moving a call
        ''' would separate markup that one slice opens from the later literal that closes it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control3(ByVal __ctrl As System.Web.UI.Control)
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' CreateResourceBasedLiteralControl(offset, size, True) makes a literal from size
            ' characters of the shared string resource, starting at offset. True marks that text
            ' as ASCII-only.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 736, True))
            Dim chkGeneric As System.Web.UI.HtmlControls.HtmlInputCheckBox = Me.__BuildControlchkDispAllGeneric()
            parser.AddParsedSubObject(chkGeneric)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(736, 528, True))
            Dim chkMedicine As System.Web.UI.HtmlControls.HtmlInputCheckBox = Me.__BuildControlchkDispAllMedicine()
            parser.AddParsedSubObject(chkMedicine)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1264, 528, True))
            Dim chkFrequency As System.Web.UI.HtmlControls.HtmlInputCheckBox = Me.__BuildControlchkDispAllFrequency()
            parser.AddParsedSubObject(chkFrequency)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1792, 402, True))
            Dim spanRefReqBy As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlspRefReqBy()
            parser.AddParsedSubObject(spanRefReqBy)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2194, 302, True))
            Dim labelCapMaxCredit As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControllblcapMaxCredit()
            parser.AddParsedSubObject(labelCapMaxCredit)
            ' Short whitespace between controls is written as inline literals instead of being
            ' read from the resource.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
            Dim labelMaxCredit As System.Web.UI.WebControls.Label = Me.__BuildControllblMaxCreditLimit()
            parser.AddParsedSubObject(labelMaxCredit)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "             "))
            Dim labelRemaining As System.Web.UI.WebControls.Label = Me.__BuildControllblremaining()
            parser.AddParsedSubObject(labelRemaining)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "              "))
            Dim labelRemainingAmount As System.Web.UI.WebControls.Label = Me.__BuildControllblRemngAmnt()
            parser.AddParsedSubObject(labelRemainingAmount)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "              "))
            ' The hidden fields sit inside the same panel as the labels, so when UpdatePanel5
            ' re-renders on a partial postback, both the labels and the hidden fields are rendered
            ' again together.
            Dim hiddenPreApproval As System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControlhdnpreapproval()
            parser.AddParsedSubObject(hiddenPreApproval)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
            Dim hiddenPreAmount As System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControlhidpreamount()
            parser.AddParsedSubObject(hiddenPreAmount)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl("  " & vbCrLf & "             "))
            Dim hiddenTotalCredit As System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControlhidTotalCredit()
            parser.AddParsedSubObject(hiddenTotalCredit)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
            Dim hiddenTotalRemaining As System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControlhidTotalRemaning()
            parser.AddParsedSubObject(hiddenTotalRemaining)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                             "))
            Dim hiddenDecimal As System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControlhidDecimal()
            parser.AddParsedSubObject(hiddenDecimal)
            ' This literal closes a div and a table cell opened in earlier markup, then opens the
            ' next cell, which receives the template button.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "                                    </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                             "))
            Dim divPrescTemplate As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlbtnPrescTemplate()
            parser.AddParsedSubObject(divPrescTemplate)
            ' Closes the last cell, the row and the table. This balances the table markup opened
            ' in the resource slices before it.
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                " & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            "))
        End Sub

        ''' <summary>
        ''' Builds UpdatePanel5 and gives it __BuildControl__control3 as its content template. The
        ''' panel's controls are created only when that template is instantiated.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlUpdatePanel5() As System.Web.UI.UpdatePanel
            Dim ctrl As New System.Web.UI.UpdatePanel()
            Me.UpdatePanel5 = ctrl
            ctrl.ContentTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control3))
            ctrl.ID = "UpdatePanel5"
            ' In Conditional mode, the panel re-renders on an asynchronous postback only when one
            ' of its triggers or child controls causes the postback, or when Update is called on
            ' it. Otherwise the browser keeps its current content, including the hidden-field
            ' values.
            ctrl.UpdateMode = System.Web.UI.UpdatePanelUpdateMode.Conditional
            Return ctrl
        End Function

        ''' <summary>
        ''' Checkbox for UpdatePanel6. Unlike the three display checkboxes it has no Name set, and
        ''' it carries an inline margin of 8px below and 65px on the left.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlchkShowAll() As System.Web.UI.HtmlControls.HtmlInputCheckBox
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlInputCheckBox()
            Me.chkShowAll = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.ID = "chkShowAll"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-bottom: 8px; margin-left: 65px;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Container that starts with only whitespace. The 300px max-height with vertical auto
        ''' overflow caps its visible height and scrolls whatever content it receives.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControldivtemplateItems() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.divtemplateItems = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "divtemplateItems"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "max-height: 300px; overflow-y: auto;")
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden input that starts at "All", unlike most hidden fields in this class, which start
        ''' empty or at "0.00". Its value posts back with the form.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdnTemplateValue() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.hdnTemplateValue = ctrl
            ctrl.TemplateControl = Me
            ctrl.Name = "hdnTemplateValue"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnTemplateValue"
            ctrl.Value = "All"
            Return ctrl
        End Function

        ''' <summary>
        ''' Content template for UpdatePanel6, built in order: the resource slice at offset 2496
        ''' (652 characters), chkShowAll, the slice at 3148 (2496+652, 287 characters), the items
        ''' container, and the hidden template value. As in UpdatePanel5, call order sets render
        ''' order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control4(ByVal __ctrl As System.Web.UI.Control)
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2496, 652, True))
            Dim checkShowAll As System.Web.UI.HtmlControls.HtmlInputCheckBox = Me.__BuildControlchkShowAll()
            parser.AddParsedSubObject(checkShowAll)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3148, 287, True))
            Dim divItems As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControldivtemplateItems()
            parser.AddParsedSubObject(divItems)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                "))
            Dim hiddenTemplateValue As System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControlhdnTemplateValue()
            parser.AddParsedSubObject(hiddenTemplateValue)
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            "))
        End Sub

        ''' <summary>
        ''' Builds UpdatePanel6, also in Conditional mode. Its template area and checkbox are
        ''' refreshed on their own, separately from UpdatePanel5.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlUpdatePanel6() As System.Web.UI.UpdatePanel
            Dim ctrl As New System.Web.UI.UpdatePanel()
            Me.UpdatePanel6 = ctrl
            ctrl.ContentTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control4))
            ctrl.ID = "UpdatePanel6"
            ctrl.UpdateMode = System.Web.UI.UpdatePanelUpdateMode.Conditional
            Return ctrl
        End Function

        ''' <summary>
        ''' Caption div with class SelectAll, a blue inline background, left float and small
        ''' margins. Unlike most builders in this class, it does not set TemplateControl.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControldivTemplatecaption() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.divTemplatecaption = ctrl
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "SelectAll")
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding: 8px; background-color: rgb(17, 169, 228); float: left; margin-top: 3px; margin-left: 5px;")
            ctrl.ID = "divTemplatecaption"
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        Prescription Templates" & vbCrLf & "                                    "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Container that starts visible (display: block) with a -10px top margin. It holds only
        ''' whitespace here; its counterpart divTemplateHide starts with display: none.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControldivtemplatehorizontal() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.divtemplatehorizontal = ctrl
            ctrl.ID = "divtemplatehorizontal"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block; position: static; margin-top: -10px;")
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds an image with a down-arrow icon, a pointer cursor and the tooltip "Show More
        ''' Templates". Its path is relative to the page folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlimgtempDown() As System.Web.UI.HtmlControls.HtmlImage
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlImage()
            Me.imgtempDown = ctrl
            ctrl.Src = "../img/arrow-down.png"
            ctrl.ID = "imgtempDown"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer; background-color: transparent; float: right;")
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Show More Templates")
            Return ctrl
        End Function

        ''' <summary>
        ''' Container that starts hidden through inline display:none and holds only whitespace at
        ''' build time. Like divtemplatehorizontal, it does not set TemplateControl.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControldivTemplateHide() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.divTemplateHide = ctrl
            ctrl.ID = "divTemplateHide"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none; position: static;")
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
            Return ctrl
        End Function

        ''' <summary>
        ''' The hidden inputs from here to the end follow one pattern: assign the field, set
        ''' TemplateControl, add type hidden, set ID. Those with no Value assignment start empty.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdnChanged() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.hdnChanged = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnChanged"
            Return ctrl
        End Function

        ''' <summary>
        ''' hdnItemindex and hdnMode start without a Value, so their posted values stay empty until
        ''' the browser fills them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdnItemindex() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.hdnItemindex = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnItemindex"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdnMode() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.hdnMode = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnMode"
            Return ctrl
        End Function

        ''' <summary>
        ''' hdnErx and hdnAllergyDisplay follow the same hidden-input pattern, with no initial
        ''' Value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdnErx() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.hdnErx = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnErx"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdnAllergyDisplay() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.hdnAllergyDisplay = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnAllergyDisplay"
            Return ctrl
        End Function

        ''' <summary>
        ''' Input of type button, not submit, so clicking it does not submit the form by itself. The
        ''' inline display:none keeps it out of view.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlbtnInserttemplate() As System.Web.UI.HtmlControls.HtmlInputButton
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlInputButton()
            Me.btnInserttemplate = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "button")
            ctrl.ID = "btnInserttemplate"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhidRepeatGeneric() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.hidRepeatGeneric = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidRepeatGeneric"
            ' hidRepeatGeneric starts at "0". The value is held as a string, like every
            ' HtmlInputHidden value.
            ctrl.Value = "0"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhidRepeatGencode() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.hidRepeatGencode = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidRepeatGencode"
            ' hidRepeatGencode and hdnHideScheduleTime are given an explicit Value of "" rather
            ' than having Value left unassigned.
            ctrl.Value = ""
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdnHideScheduleTime() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.hdnHideScheduleTime = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnHideScheduleTime"
            ctrl.Value = ""
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdnStopMode() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.hdnStopMode = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnStopMode"
            ' hdnStopMode starts as "N", so its posted value is "N" unless the browser changes it.
            ctrl.Value = "N"
            Return ctrl
        End Function

        ''' <summary>
        ''' hdnItemEdited and hdnremReason start without a Value, so they post back empty unless
        ''' filled.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdnItemEdited() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.hdnItemEdited = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnItemEdited"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdnremReason() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.hdnremReason = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnremReason"
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden1 follows the same hidden-input pattern with no initial Value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHidden1() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden()
            Me.Hidden1 = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "Hidden1"
            Return ctrl
        End Function
    End Class
End Namespace
