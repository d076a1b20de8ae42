Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class emr_ipprescriptions_aspx
    Inherits Global.EMR_IPPrescriptions

    ''' <summary>
    ''' Creates the server controls for one drug-entry row: text boxes, hidden fields, drop-down
    ''' lists, checkboxes, image buttons, an image, a label and the table cells that wrap some of
    ''' them. Each leaf function makes one new control, sets its ID, attributes and limits, and
    ''' returns it without storing it in any field. Each cell function calls its leaf functions in a
    ''' fixed order and adds every result, separated by whitespace LiteralControls, through
    ''' IParserAccessor.AddParsedSubObject, so a cell's child order is that call order. Each
    ''' drop-down function adds ListItems the same way, and the one item marked Selected is the
    ''' choice shown before the user changes it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control233() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        ctrl.TemplateControl = Me
        ' Attributes written through IAttributeAccessor are rendered as given; the type value
        ' matches what HtmlInputText renders by default, and the same pattern carries spellcheck,
        ' autocomplete, style and class below.
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtRoute"
        CType(ctrl, IAttributeAccessor).SetAttribute("spellcheck", "false")
        ' The ID is what FindControl searches for inside the naming container, and the rendered
        ' client id is built from it, so script that selects by this id may see a container
        ' prefix.
        ctrl.ID = "txtRoute"
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:87%;")
        ' Renders as the maxlength attribute, so the browser stops typing after 10 characters; the
        ' property does not cut a longer posted value.
        ctrl.MaxLength = 10
        ' The Mandatory class is shared by the route, time, remarks, days and quantity boxes in
        ' this row, so any style or script keyed on that class treats all five alike.
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "Mandatory")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control234() As HtmlInputHidden
        ' Hidden fields hold values without showing them; whatever value they have at submit is
        ' posted back with the form.
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidFootRoute"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control235() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtFootRouteCode"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control237() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtTime"
        ctrl.ID = "txtTime"
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 89%;")
        ctrl.MaxLength = 8
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "Mandatory")
        ' Focus calls the page script function maskedit, so that function name must stay in step
        ' with the page's script; maxlength still caps the box at 8 characters whatever the mask
        ' allows.
        CType(ctrl, IAttributeAccessor).SetAttribute("onfocus", "javascript:maskedit()")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control238() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidFootTime"
        Return ctrl
    End Function

    ''' <summary>
    ''' Time cell: Controls ends up as whitespace, txtTime, whitespace, hidFootTime, whitespace, so
    ''' txtTime is at index 1 and hidFootTime at index 3; code reading children by position shifts
    ''' if a literal is added or removed.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control236() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.TemplateControl = Me
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 5%;")
        cell.ID = "tdfootertime"
        CType(cell, IAttributeAccessor).SetAttribute("class", "clsFirstDose")
        Dim timeInput As HtmlInputText
        Dim timeHidden As HtmlInputHidden
        ' Through IParserAccessor a container control's AddParsedSubObject appends the object to
        ' its Controls collection, which is how each cell in this group is filled.
        Dim parser As IParserAccessor = cell
        ' Whitespace literals reproduce the markup indentation; they render as text but each
        ' counts as a child control.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        timeInput = __BuildControl__control237()
        parser.AddParsedSubObject(timeInput)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        timeHidden = __BuildControl__control238()
        parser.AddParsedSubObject(timeHidden)
        ' The closing literal joins two line breaks into one string, so it stays a single child
        ' control.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                " & vbCrLf & "                                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control239() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtRemarks"
        ctrl.ID = "txtRemarks"
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 92%;")
        ' At 500 characters this is the largest maxlength among the row's text boxes; the others
        ' allow 10, 8, 3 and 5.
        ctrl.MaxLength = 500
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "Mandatory")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control240() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidFootRemarkCode"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control242() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtDays"
        CType(ctrl, IAttributeAccessor).SetAttribute("spellcheck", "false")
        ctrl.ID = "txtDays"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 22%; text-align: right;")
        ctrl.MaxLength = 3
        ' Days box: numOnly runs on every keypress and a false return cancels the key; with
        ' maxlength 3 the largest whole number that fits is 999.
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "Mandatory")
        CType(ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Return ctrl
    End Function

    ''' <summary>
    ''' Period options post a single letter, H, D, W or M, not the text shown, so server code
    ''' comparing the selection must use the letter.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control244() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "H"
        item.Text = "Hours"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control245() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "D"
        ' Days is the only period item marked Selected, so a fresh row shows Days and posts D
        ' unless the user changes it.
        item.Selected = True
        item.Text = "Days"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control246() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "W"
        item.Text = "Weeks"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control247() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "M"
        item.Text = "Months"
        Return item
    End Function

    ''' <summary>
    ''' HtmlSelect's AddParsedSubObject takes ListItem objects into Items and throws for any other
    ''' type; items land in call order, Hours 0, Days 1, Weeks 2, Months 3, so the default
    ''' SelectedIndex is 1.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control243() As HtmlSelect
        Dim sel As HtmlSelect = New HtmlSelect()
        sel.Name = "cmbPeriod"
        sel.ID = "cmbPeriod"
        CType(sel, IAttributeAccessor).SetAttribute("style", "width: 65%;")
        Dim hoursItem As ListItem = __BuildControl__control244()
        Dim daysItem, weeksItem, monthsItem As ListItem
        Dim parser As IParserAccessor = sel
        parser.AddParsedSubObject(hoursItem)
        daysItem = __BuildControl__control245()
        parser.AddParsedSubObject(daysItem)
        weeksItem = __BuildControl__control246()
        parser.AddParsedSubObject(weeksItem)
        monthsItem = __BuildControl__control247()
        parser.AddParsedSubObject(monthsItem)
        Return sel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control241() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.TemplateControl = Me
        ' NoWrap keeps the days box and the period list on one line; children are whitespace,
        ' txtDays, whitespace, cmbPeriod, whitespace.
        cell.NoWrap = True
        cell.ID = "tdfooterPeriod"
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 7%;")
        CType(cell, IAttributeAccessor).SetAttribute("class", "clsContinuePresc")
        Dim daysInput As HtmlInputText
        Dim periodSelect As HtmlSelect
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        daysInput = __BuildControl__control242()
        parser.AddParsedSubObject(daysInput)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        periodSelect = __BuildControl__control243()
        parser.AddParsedSubObject(periodSelect)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                " & vbCrLf & "                                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control250() As ListItem
        Dim item As ListItem = New ListItem()
        ' Type options post the same string they show, so IP-Pres, Pre-Op, Peri-Op and Post-Op are
        ' compared exactly as written, hyphens and case included.
        item.Value = "IP-Pres"
        ' IP-Pres is the only type item marked Selected, so it is the default at index 0.
        item.Selected = True
        item.Text = "IP-Pres"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control251() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "Pre-Op"
        item.Text = "Pre-Op"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control252() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "Peri-Op"
        item.Text = "Peri-Op"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control253() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "Post-Op"
        item.Text = "Post-Op"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control249() As HtmlSelect
        Dim sel As HtmlSelect = New HtmlSelect()
        sel.Name = "cmbFooterType"
        sel.ID = "cmbFooterType"
        CType(sel, IAttributeAccessor).SetAttribute("style", "width: 98%;")
        Dim ipPresItem As ListItem = __BuildControl__control250()
        Dim preOpItem, periOpItem, postOpItem As ListItem
        Dim parser As IParserAccessor = sel
        parser.AddParsedSubObject(ipPresItem)
        preOpItem = __BuildControl__control251()
        parser.AddParsedSubObject(preOpItem)
        periOpItem = __BuildControl__control252()
        parser.AddParsedSubObject(periOpItem)
        postOpItem = __BuildControl__control253()
        parser.AddParsedSubObject(postOpItem)
        Return sel
    End Function

    ''' <summary>
    ''' Type cell wraps cmbFooterType between two whitespace literals, which puts the list at index
    ''' 1 of the cell's Controls.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control248() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.TemplateControl = Me
        cell.NoWrap = True
        cell.ID = "tdFooterType"
        CType(cell, IAttributeAccessor).SetAttribute("class", "tdType")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 5%;")
        Dim typeSelect As HtmlSelect
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        typeSelect = __BuildControl__control249()
        parser.AddParsedSubObject(typeSelect)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control255() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtQty"
        ctrl.ID = "txtQty"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 77%; text-align: right")
        ctrl.MaxLength = 5
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "Mandatory")
        ' Keypresses go through NumbersOnly, a different script function from the numOnly used by
        ' the days box, so both names must exist in the page script; maxlength limits the box to 5
        ' characters.
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event);")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control254() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.TemplateControl = Me
        ' Align right sets the cell's align attribute; the quantity box inside is also
        ' right-aligned by its own style.
        cell.Align = "right"
        cell.ID = "tdfooterqty"
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 3%;")
        CType(cell, IAttributeAccessor).SetAttribute("class", "clsContinuePresc")
        Dim qtyInput As HtmlInputText
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        qtyInput = __BuildControl__control255()
        parser.AddParsedSubObject(qtyInput)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control256() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidFootStatus"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control258() As ListItem
        Dim item As ListItem = New ListItem()
        ' Continue is the only status item marked Selected, so a new row defaults to value 2.
        item.Selected = True
        ' Status values are numeric strings out of list order: Continue posts 2, Stop 1, Stop
        ' After Course 3, Stat & Continue 4, Stat 5, so server code must compare the posted value,
        ' not the position.
        item.Value = "2"
        item.Text = "Continue"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control259() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "1"
        item.Text = "Stop"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control260() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "3"
        item.Text = "Stop After Course"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control261() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "4"
        item.Text = "Stat & Continue"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control262() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "5"
        item.Text = "Stat"
        Return item
    End Function

    ''' <summary>
    ''' Status list: Value equals index plus one for the last three items (index 2 posts 3) but not
    ''' for the first two, where index 0 posts 2 and index 1 posts 1.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control257() As HtmlSelect
        Dim sel As HtmlSelect = New HtmlSelect()
        sel.TemplateControl = Me
        sel.Name = "cmbStatus"
        sel.ID = "cmbStatus"
        CType(sel, IAttributeAccessor).SetAttribute("style", "width: 80%;")
        Dim continueItem As ListItem = __BuildControl__control258()
        Dim stopItem, stopAfterCourseItem, statContinueItem, statItem As ListItem
        Dim parser As IParserAccessor = sel
        parser.AddParsedSubObject(continueItem)
        stopItem = __BuildControl__control259()
        parser.AddParsedSubObject(stopItem)
        stopAfterCourseItem = __BuildControl__control260()
        parser.AddParsedSubObject(stopAfterCourseItem)
        statContinueItem = __BuildControl__control261()
        parser.AddParsedSubObject(statContinueItem)
        statItem = __BuildControl__control262()
        parser.AddParsedSubObject(statItem)
        Return sel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control264() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidfootMark"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control265() As HtmlInputCheckBox
        Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.ID = "chkfootMark"
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Add to Drug Schedule")
        Return ctrl
    End Function

    ''' <summary>
    ''' Mark cell: hidfootMark sits before chkfootMark; a checkbox posts nothing when unchecked, so
    ''' on postback Checked reads false unless the browser sent the box, while the hidden field
    ''' posts its value either way.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control263() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.TemplateControl = Me
        cell.ID = "tdfootermark"
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 4%;")
        CType(cell, IAttributeAccessor).SetAttribute("class", "ClsStatus")
        Dim markHidden As HtmlInputHidden
        Dim markCheck As HtmlInputCheckBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        markHidden = __BuildControl__control264()
        parser.AddParsedSubObject(markHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        markCheck = __BuildControl__control265()
        parser.AddParsedSubObject(markCheck)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control267() As ImageButton
        Dim button As ImageButton = New ImageButton()
        ' ApplyStyleSheetSkin(Me) applies the page's style sheet theme skin first, so every
        ' property set after it overrides the skin's value for this button.
        button.ApplyStyleSheetSkin(Me)
        CType(button, IAttributeAccessor).SetAttribute("Style", "padding: 2px")
        button.ImageUrl = "../img/OneTimedisable.png"
        button.CssClass = "NewButton"
        ' No CommandName is set here, so a click still posts back but raises Command with an empty
        ' name.
        button.ID = "imgOnceOnly"
        button.ToolTip = "Set as once only"
        Return button
    End Function

    ''' <summary>
    ''' Cell holding the once-only image button between two whitespace literals, at index 1.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control266() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.TemplateControl = Me
        cell.ID = "tdfootOneTimeImage"
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 3%;")
        Dim onceOnlyButton As ImageButton
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        onceOnlyButton = __BuildControl__control267()
        parser.AddParsedSubObject(onceOnlyButton)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control269() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidfootonceonly"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control270() As HtmlInputCheckBox
        Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.ID = "chkfootonceonly"
        ' The once-only checkbox is hidden by display:none but stays in the form, so its checked
        ' state is still posted when it is checked.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "Once only Drug")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "onceonly")
        Return ctrl
    End Function

    ''' <summary>
    ''' Once-only cell: children are a literal with two line breaks, hidfootonceonly, a literal,
    ''' chkfootonceonly, a literal, so the checkbox is at index 3.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control268() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.TemplateControl = Me
        cell.ID = "tdfootOneTime"
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 1%;")
        Dim onceOnlyHidden As HtmlInputHidden
        Dim onceOnlyCheck As HtmlInputCheckBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                " & vbCrLf & "                                                "))
        onceOnlyHidden = __BuildControl__control269()
        parser.AddParsedSubObject(onceOnlyHidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        onceOnlyCheck = __BuildControl__control270()
        parser.AddParsedSubObject(onceOnlyCheck)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control271() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidFootMrp"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control272() As ImageButton
        Dim button As ImageButton = New ImageButton()
        button.TemplateControl = Me
        ' The skin is applied before ImageUrl and the other settings, so those values override any
        ' skin value for the add button.
        button.ApplyStyleSheetSkin(Me)
        button.ImageUrl = "../Img/OK.png"
        CType(button, IAttributeAccessor).SetAttribute("Style", "padding: 2px")
        ' The click raises Command with CommandName AddRow, and an ImageButton bubbles that event
        ' to its parents, so a containing control's command handler can pick this button out by
        ' that name; renaming it must be matched there.
        button.CommandName = "AddRow"
        button.CssClass = "NewButton"
        button.ID = "imgAdd"
        button.ToolTip = "Add Item"
        ' AlternateText renders as the image's alt text, shown when the image cannot load.
        button.AlternateText = "Add"
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control273() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidFootItemSlno"
        Return ctrl
    End Function

    ''' <summary>
    ''' HtmlImage raises no server events, so any clearing on click has to happen in client script;
    ''' the pointer cursor and title only make it look like a button.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control274() As HtmlImage
        Dim img As HtmlImage = New HtmlImage()
        img.TemplateControl = Me
        img.Src = "../img/boxclose.png"
        img.ID = "imgClear"
        img.Alt = "clear"
        CType(img, IAttributeAccessor).SetAttribute("title", "Clear")
        CType(img, IAttributeAccessor).SetAttribute("class", "NewButton")
        CType(img, IAttributeAccessor).SetAttribute("style", "padding: 0px; cursor: pointer;")
        Return img
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control275() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnFooterDayNo"
        Return ctrl
    End Function

    ''' <summary>
    ''' Label renders as a span; its class is written as a raw attribute rather than through
    ''' CssClass, and no Text is set, so it renders empty until code assigns text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control276() As Label
        Dim lbl As Label = New Label()
        lbl.TemplateControl = Me
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "lblfooterDay"
        CType(lbl, IAttributeAccessor).SetAttribute("class", "lblDay")
        Return lbl
    End Function
End Class
End Namespace
