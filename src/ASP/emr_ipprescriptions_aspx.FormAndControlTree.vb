Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class emr_ipprescriptions_aspx
    Inherits Global.EMR_IPPrescriptions

    ''' <summary>
    ''' Assembles the page's server form and all of its children in render order, then attaches that
    ''' form as the page's only parsed child. Small builders create the hidden fields, buttons,
    ''' dialogs and text areas that page code reaches through fields. __BuildControlPrescription
    ''' calls each builder in turn and interleaves static markup literals, so the order of calls
    ''' fixes both the control tree and the HTML. __BuildControlTree is the entry point: it runs
    ''' InitializeCulture, builds the form and installs the render delegate.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnTRSlno() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ' The page field is set before the attributes, so code that runs after the tree is built
        ' reads and writes this same hidden input; no initial Value is set, so it renders empty on
        ' first load.
        hdnTRSlno = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnTRSlno"
        Return ctrl
    End Function

    ''' <summary>
    ''' hdnHidePrescColumn through hdnAutoDrugSchedule below repeat the hdnTRSlno shape: a hidden
    ''' input, its field assigned, its ID set and no default value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnHidePrescColumn() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnHidePrescColumn = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnHidePrescColumn"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnTemplateStyle() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnTemplateStyle = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnTemplateStyle"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnEnableDugSchedule() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnEnableDugSchedule = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnEnableDugSchedule"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnRenameDosageUOM() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnRenameDosageUOM = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnRenameDosageUOM"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnEnableActiveMedIPPresc() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnEnableActiveMedIPPresc = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnEnableActiveMedIPPresc"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnInsSlno() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnInsSlno = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnInsSlno"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidScCode() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidScCode = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidScCode"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnAutoDrugSchedule() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnAutoDrugSchedule = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnAutoDrugSchedule"
        Return ctrl
    End Function

    ''' <summary>
    ''' A server Button, unlike the HTML buttons nearby: a click submits the form and raises its
    ''' Click event on the server. ApplyStyleSheetSkin runs first, so the theme cannot override the
    ''' CssClass and inline margin set afterwards.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnXMLGenerate() As Button
        Dim ctrl As Button = New Button()
        btnXMLGenerate = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "btnXMLGenerate"
        ctrl.CssClass = "NewButton hideclass"
        ctrl.Text = "Send to DHPO"
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "margin-right: 40px;")
        Return ctrl
    End Function

    ''' <summary>
    ''' HtmlButton hidden both by the hideclass class and by an inline display: none; its only
    ''' content is whitespace, so it would show no caption even if made visible.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnRepeat() As HtmlButton
        Dim ctrl As HtmlButton = New HtmlButton()
        btnRepeat = ctrl
        ctrl.ID = "btnRepeat"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "hideclass")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidRepeatNonBilled() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hidRepeatNonBilled = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidRepeatNonBilled"
        ' Defaults to "0" on first render; the posted value replaces it on a postback.
        ctrl.Value = "0"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlconfirm_value() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        confirm_value = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "confirm_value"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnScheduleAlert() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnScheduleAlert = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnScheduleAlert"
        Return ctrl
    End Function

    ''' <summary>
    ''' Starts hidden with display: none; apart from the title attribute, its only content is a
    ''' whitespace literal, so any message must be added at run time.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControldivconfirmation() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        divconfirmation = ctrl
        ctrl.ID = "divconfirmation"
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Confirmation")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 20%; text-align: center; padding-top: 3%; padding-bottom: 2%; font-size: 12px; font-weight: bold; display: none;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtDiscontReason() As HtmlTextArea
        Dim ctrl As HtmlTextArea = New HtmlTextArea()
        txtDiscontReason = ctrl
        ctrl.ID = "txtDiscontReason"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%")
        ' maxlength is an HTML attribute on the text area, so the browser applies the
        ' 400-character limit; this builder sets no server-side limit on the posted text.
        CType(ctrl, IAttributeAccessor).SetAttribute("maxlength", "400")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "Mandatory")
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden container for a discontinue reason. The first literal adds a plain divDiscReason div
    ''' and opens a two-column table, txtDiscontReason fills the second cell, and the closing
    ''' literal ends the cell, row and table. Because divDiscReason is literal HTML, server code has
    ''' no field for it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControldivDiscontinue() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        divDiscontinue = ctrl
        ctrl.ID = "divDiscontinue"
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Confirmation")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50%; text-align: left; padding-top: 3%; padding-bottom: 2%; font-size: 12px; font-weight: bold; display: none;")
        Dim ctlTxtDiscontReason As HtmlTextArea
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <div id=""divDiscReason""></div>" & vbCrLf & "            <table width=""100%"">" & vbCrLf & "                <tr>" & vbCrLf & "                <td width=""30%"">" & vbCrLf & "                    Enter Reason" & vbCrLf & "                </td>" & vbCrLf & "                <td>                   " & vbCrLf & "                    "))
        ' The text area is built and appended between the two literals so that it renders inside
        ' the open <td>; building it also assigns the txtDiscontReason field.
        ctlTxtDiscontReason = __BuildControltxtDiscontReason()
        parser.AddParsedSubObject(ctlTxtDiscontReason)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "        "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Empty apart from whitespace; exposed as divAllergy so content can be set at run time.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControldivAllergy() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        divAllergy = ctrl
        ctrl.ID = "divAllergy"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("  " & vbCrLf & "        "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtreasons() As HtmlTextArea
        Dim ctrl As HtmlTextArea = New HtmlTextArea()
        txtreasons = ctrl
        ctrl.ID = "txtreasons"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 80%")
        ' Same shape as txtDiscontReason, but with a 90-character limit applied in the browser and
        ' 80% width.
        CType(ctrl, IAttributeAccessor).SetAttribute("maxlength", "90")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "Mandatory")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the HtmlForm and every child in document order. Each step either appends a chunk of
    ''' literal markup or calls a builder and appends its control, so the tree order equals the HTML
    ''' order, and many literals open tags that later literals close.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPrescription() As HtmlForm
        Dim ctrl As HtmlForm = New HtmlForm()
        Prescription = ctrl
        ctrl.ID = "Prescription"
        ' autocomplete="off" asks the browser not to offer saved entries for the form's inputs.
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Dim ctlScriptManager1 As ScriptManager
        Dim ctlUpdatePanel3 As UpdatePanel
        Dim ctlDivDosageTimeTable As HtmlGenericControl
        Dim ctlUpdatePanel4 As UpdatePanel
        Dim ctlDivSendReq, ctlLblcapPharmacy As HtmlGenericControl
        Dim ctlCmbPharmacy As DropDownList
        Dim ctlLblHeight, ctlLblWeight, ctlLblShowHideMedicines, ctlDivPrevMed As HtmlGenericControl
        Dim ctlUpdateProgress1 As UpdateProgress
        Dim ctlLblDate, ctlLblDescription As Label
        Dim ctlBtnOPPrescriptions, ctlBtnDischargeMed, ctlBtnPostOP, ctlBtnEventHistory, ctlBtnPrevious, ctlBtnRepeatSelected, ctlBtnRepeatAll As HtmlButton
        Dim ctlUpdatePanel2, ctlUpdatePanel5 As UpdatePanel
        Dim ctlDivBottomSave As HtmlGenericControl
        Dim ctlHdnOpnKey, ctlHidgeneric As HtmlInputHidden
        Dim ctlBtPreview, ctlBtSave As Button
        Dim ctlHdnAutoPrescSelection, ctlHdnAutoCalculation, ctlHdnDrugMarkWithouttime, ctlHdnFilterOption, ctlHdnOnceOnly As HtmlInputHidden
        Dim ctlUpdatePanel6 As UpdatePanel
        Dim ctlHdnCVSlno, ctlHdnTRSlno, ctlHdnHidePrescColumn, ctlHdnTemplateStyle, ctlHdnEnableDugSchedule, ctlHdnRenameDosageUOM, ctlHdnEnableActiveMedIPPresc, ctlHdnInsSlno, ctlHidScCode, ctlHdnAutoDrugSchedule As HtmlInputHidden
        Dim ctlDivTemplatecaption As HtmlGenericControl
        Dim ctlBtnXMLGenerate As Button
        Dim ctlBtnRepeat As HtmlButton
        Dim ctlHidRepeatNonBilled, ctlConfirmValue, ctlHdnScheduleAlert As HtmlInputHidden
        Dim ctlDivconfirmation, ctlDivDiscontinue, ctlDivAllergy As HtmlGenericControl
        Dim ctlTxtreasons As HtmlTextArea
        Dim ctlDivtemplatehorizontal As HtmlGenericControl
        Dim ctlImgtempDown As HtmlImage
        Dim ctlDivTemplateHide As HtmlGenericControl
        Dim ctlUpdPanel1 As UpdatePanel
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        ' The ScriptManager is appended before everything else because UpdatePanel and
        ' UpdateProgress controls need a ScriptManager placed before them on the page.
        ctlScriptManager1 = __BuildControlScriptManager1()
        parser.AddParsedSubObject(ctlScriptManager1)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        ctlUpdateProgress1 = __BuildControlupdateProgress1()
        parser.AddParsedSubObject(ctlUpdateProgress1)
        ' The static markup between the progress indicator and UpdatePanel5 is read from the
        ' page's string resource; the arguments locate that block and must match the resource
        ' built with this page.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(32084, 4958, True))
        ctlUpdatePanel5 = __BuildControlUpdatePanel5()
        parser.AddParsedSubObject(ctlUpdatePanel5)
        ' divMangeItems is literal HTML, not a server control, so it has no page field;
        ' UpdatePanel6 renders inside it.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                   <div id=""divMangeItems"" style=""display: none;"" class=""LGShadow LGBorder"">" & vbCrLf & "                        "))
        ctlUpdatePanel6 = __BuildControlUpdatePanel6()
        parser.AddParsedSubObject(ctlUpdatePanel6)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(37042, 316, True))
        ctlDivTemplatecaption = __BuildControldivTemplatecaption()
        parser.AddParsedSubObject(ctlDivTemplatecaption)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td align=""left"">" & vbCrLf & "                                    "))
        ctlDivtemplatehorizontal = __BuildControldivtemplatehorizontal()
        parser.AddParsedSubObject(ctlDivtemplatehorizontal)
        ' hdnTemplateValuehorizontal is a plain HTML input, not a server control; its value
        ' reaches the server only as the posted form key hdnTemplateValue, which is its name, and
        ' it starts as "All".
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    <input name=""hdnTemplateValue"" type=""hidden"" id=""hdnTemplateValuehorizontal"" value=""All"" />" & vbCrLf & "                                    "))
        ctlImgtempDown = __BuildControlimgtempDown()
        parser.AddParsedSubObject(ctlImgtempDown)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(37358, 442, True))
        ctlDivTemplateHide = __BuildControldivTemplateHide()
        parser.AddParsedSubObject(ctlDivTemplateHide)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(37800, 319, True))
        ctlUpdPanel1 = __BuildControlupdPanel1()
        parser.AddParsedSubObject(ctlUpdPanel1)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                    "))
        ctlUpdatePanel3 = __BuildControlUpdatePanel3()
        parser.AddParsedSubObject(ctlUpdatePanel3)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        ' The dosage time table is appended after UpdatePanel3 and before the literal closing
        ' </div>, so both sit in the same container.
        ctlDivDosageTimeTable = __BuildControlDiv_DosageTimeTable()
        parser.AddParsedSubObject(ctlDivDosageTimeTable)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </div>" & vbCrLf & "                 " & vbCrLf & "                "))
        ctlUpdatePanel4 = __BuildControlUpdatePanel4()
        parser.AddParsedSubObject(ctlUpdatePanel4)
        ' DivCenterTools and its ddIndicator child are literal HTML; the send-request div,
        ' pharmacy list and height and weight labels that follow render inside DivCenterTools.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                " & vbCrLf & "                <div id=""DivCenterTools"" class=""LGBorder"" style=""text-align: left; float: left;background-color: #e2e2e2;"">" & vbCrLf & "                <div class='ddIndicator'>" & vbCrLf & "                </div>" & vbCrLf & "                    "))
        ctlDivSendReq = __BuildControldivSendReq()
        parser.AddParsedSubObject(ctlDivSendReq)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        ctlLblcapPharmacy = __BuildControllblcapPharmacy()
        parser.AddParsedSubObject(ctlLblcapPharmacy)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        ctlCmbPharmacy = __BuildControlcmbPharmacy()
        parser.AddParsedSubObject(ctlCmbPharmacy)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        ctlLblHeight = __BuildControllblHeight()
        parser.AddParsedSubObject(ctlLblHeight)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        ctlLblWeight = __BuildControllblWeight()
        parser.AddParsedSubObject(ctlLblWeight)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(38119, 479, True))
        ctlLblShowHideMedicines = __BuildControllblShowHideMedicines()
        parser.AddParsedSubObject(ctlLblShowHideMedicines)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(38598, 676, True))
        ctlDivPrevMed = __BuildControldivPrevMed()
        parser.AddParsedSubObject(ctlDivPrevMed)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            <td style=""font-weight: normal;width:20%;"">" & vbCrLf & "                                                " & vbCrLf & "                                                "))
        ctlLblDate = __BuildControllblDate()
        parser.AddParsedSubObject(ctlLblDate)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                " & vbCrLf & "                                                "))
        ctlLblDescription = __BuildControllblDescription()
        parser.AddParsedSubObject(ctlLblDescription)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            <td style=""width:70%;"" align=""right"">" & vbCrLf & "                                                    "))
        ' The seven HtmlButtons are appended with whitespace literals between them, so they render
        ' side by side, in this order, in the right-aligned cell opened just above.
        ctlBtnOPPrescriptions = __BuildControlbtnOPPrescriptions()
        parser.AddParsedSubObject(ctlBtnOPPrescriptions)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        ctlBtnDischargeMed = __BuildControlbtnDischargeMed()
        parser.AddParsedSubObject(ctlBtnDischargeMed)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        ctlBtnPostOP = __BuildControlbtnPostOP()
        parser.AddParsedSubObject(ctlBtnPostOP)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        ctlBtnEventHistory = __BuildControlbtnEventHistory()
        parser.AddParsedSubObject(ctlBtnEventHistory)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        ctlBtnPrevious = __BuildControlbtnPrevious()
        parser.AddParsedSubObject(ctlBtnPrevious)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        ctlBtnRepeatSelected = __BuildControlbtnRepeatSelected()
        parser.AddParsedSubObject(ctlBtnRepeatSelected)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        ctlBtnRepeatAll = __BuildControlbtnRepeatAll()
        parser.AddParsedSubObject(ctlBtnRepeatAll)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(39274, 256, True))
        ctlUpdatePanel2 = __BuildControlUpdatePanel2()
        parser.AddParsedSubObject(ctlUpdatePanel2)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </div>" & vbCrLf & vbCrLf & vbCrLf & "                </div>" & vbCrLf & "                "))
        ' DivBottomSave is appended after the literal that closes two divs, so it sits outside the
        ' container that holds UpdatePanel2.
        ctlDivBottomSave = __BuildControlDivBottomSave()
        parser.AddParsedSubObject(ctlDivBottomSave)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(39530, 978, True))
        ctlHdnOpnKey = __BuildControlhdnOpnKey()
        parser.AddParsedSubObject(ctlHdnOpnKey)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        ctlHidgeneric = __BuildControlhidgeneric()
        parser.AddParsedSubObject(ctlHidgeneric)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(40508, 318, True))
        ' Preview and Save are server Buttons appended in that order; the literal that follows
        ' adds BtnVerbalClose only as markup, with no page field.
        ctlBtPreview = __BuildControlbtPreview()
        parser.AddParsedSubObject(ctlBtPreview)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        ctlBtSave = __BuildControlbtSave()
        parser.AddParsedSubObject(ctlBtSave)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <button id=""BtnVerbalClose"" class=""NewButton"" style=""display: none;height:30px;width:75px;"">" & vbCrLf & "                Back</button>" & vbCrLf & vbCrLf & "            "))
        ' The hidden fields from hdnAutoPrescSelection to hdnAutoDrugSchedule are appended one
        ' after another with only whitespace between them; their order does not affect posted
        ' values, which are keyed by name.
        ctlHdnAutoPrescSelection = __BuildControlhdnAutoPrescSelection()
        parser.AddParsedSubObject(ctlHdnAutoPrescSelection)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        ctlHdnAutoCalculation = __BuildControlhdnAutoCalculation()
        parser.AddParsedSubObject(ctlHdnAutoCalculation)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        ctlHdnDrugMarkWithouttime = __BuildControlhdnDrugMarkWithouttime()
        parser.AddParsedSubObject(ctlHdnDrugMarkWithouttime)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        ctlHdnFilterOption = __BuildControlhdnFilterOption()
        parser.AddParsedSubObject(ctlHdnFilterOption)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        ctlHdnOnceOnly = __BuildControlhdnOnceOnly()
        parser.AddParsedSubObject(ctlHdnOnceOnly)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        ctlHdnCVSlno = __BuildControlhdnCVSlno()
        parser.AddParsedSubObject(ctlHdnCVSlno)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        ctlHdnTRSlno = __BuildControlhdnTRSlno()
        parser.AddParsedSubObject(ctlHdnTRSlno)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        ctlHdnHidePrescColumn = __BuildControlhdnHidePrescColumn()
        parser.AddParsedSubObject(ctlHdnHidePrescColumn)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        ctlHdnTemplateStyle = __BuildControlhdnTemplateStyle()
        parser.AddParsedSubObject(ctlHdnTemplateStyle)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        ctlHdnEnableDugSchedule = __BuildControlhdnEnableDugSchedule()
        parser.AddParsedSubObject(ctlHdnEnableDugSchedule)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        ctlHdnRenameDosageUOM = __BuildControlhdnRenameDosageUOM()
        parser.AddParsedSubObject(ctlHdnRenameDosageUOM)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        ctlHdnEnableActiveMedIPPresc = __BuildControlhdnEnableActiveMedIPPresc()
        parser.AddParsedSubObject(ctlHdnEnableActiveMedIPPresc)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        ctlHdnInsSlno = __BuildControlhdnInsSlno()
        parser.AddParsedSubObject(ctlHdnInsSlno)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        ctlHidScCode = __BuildControlhidScCode()
        parser.AddParsedSubObject(ctlHidScCode)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        ctlHdnAutoDrugSchedule = __BuildControlhdnAutoDrugSchedule()
        parser.AddParsedSubObject(ctlHdnAutoDrugSchedule)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        ctlBtnXMLGenerate = __BuildControlbtnXMLGenerate()
        parser.AddParsedSubObject(ctlBtnXMLGenerate)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        ctlBtnRepeat = __BuildControlbtnRepeat()
        parser.AddParsedSubObject(ctlBtnRepeat)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        ctlHidRepeatNonBilled = __BuildControlhidRepeatNonBilled()
        parser.AddParsedSubObject(ctlHidRepeatNonBilled)
        ' This literal closes a div and emits divSaveMessage with fixed success text and an empty
        ' divErrorMessage; both are plain HTML with no page field.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        <div id=""divSaveMessage"" style="""">" & vbCrLf & "            Data saved successfully" & vbCrLf & "        </div>" & vbCrLf & "        <div id=""divErrorMessage"" style="""">" & vbCrLf & "        </div>" & vbCrLf & "        "))
        ctlConfirmValue = __BuildControlconfirm_value()
        parser.AddParsedSubObject(ctlConfirmValue)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        ctlHdnScheduleAlert = __BuildControlhdnScheduleAlert()
        parser.AddParsedSubObject(ctlHdnScheduleAlert)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        ctlDivconfirmation = __BuildControldivconfirmation()
        parser.AddParsedSubObject(ctlDivconfirmation)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        ctlDivDiscontinue = __BuildControldivDiscontinue()
        parser.AddParsedSubObject(ctlDivDiscontinue)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        ctlDivAllergy = __BuildControldivAllergy()
        parser.AddParsedSubObject(ctlDivAllergy)
        ' Static markup from the page resource leads into txtreasons, and the last literal then
        ' closes its cell, row and table and an outer </div>.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(40826, 266, True))
        ctlTxtreasons = __BuildControltxtreasons()
        parser.AddParsedSubObject(ctlTxtreasons)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "    </div>      " & vbCrLf & "      " & vbCrLf & "    "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Entry point for the page's control tree. Culture comes first, then the form as the page's
    ''' only parsed child, then the render delegate.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As emr_ipprescriptions_aspx)
        ' InitializeCulture sets the thread culture before any control exists, and later
        ' formatting depends on it, such as the current-culture Convert.ToString calls in the row
        ' binding handlers.
        InitializeCulture()
        Dim form As HtmlForm = __BuildControlPrescription()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(form)
        ' With a render method delegate set, the page's children are written by __Render__control1
        ' instead of the default child loop, so a control added to the page's Controls collection
        ' appears in the output only if that method renders it.
        __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __Render__control1))
    End Sub
End Class
End Namespace
