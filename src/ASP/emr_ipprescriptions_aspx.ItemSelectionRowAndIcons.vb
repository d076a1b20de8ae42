Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class emr_ipprescriptions_aspx
    Inherits Global.EMR_IPPrescriptions

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control176() As Image
        Dim image As New Image()
        image.TemplateControl = Me
        image.ApplyStyleSheetSkin(Me)
        image.ID = "imgDrugMarked"
        image.ImageUrl = "../Img/Approved.png"
        image.ToolTip = "Drug marked"
        AddHandler image.DataBinding, AddressOf __DataBinding__control176
        Return image
    End Function

    Public Sub __DataBinding__control176(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim image As Image = CType(sender, Image)
        Dim container As RepeaterItem = CType(image.BindingContainer, RepeaterItem)
        image.Visible = CBool(IIf(container.DataItem("DrugMarked") <> 0, True, False))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control177() As Image
        Dim image As New Image()
        image.TemplateControl = Me
        image.ApplyStyleSheetSkin(Me)
        image.ID = "imgBilled"
        image.ImageUrl = "../Img/Billed.png"
        image.ToolTip = "Billed"
        ' Runs once for every repeater row. The row shows a Billed icon exactly when the Billed
        ' column is nonzero, so it follows the same rule as the DrugMarked icon above it.
        AddHandler image.DataBinding, AddressOf __DataBinding__control177
        Return image
    End Function

    Public Sub __DataBinding__control177(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim image As Image = CType(sender, Image)
        Dim container As RepeaterItem = CType(image.BindingContainer, RepeaterItem)
        image.Visible = CBool(IIf(container.DataItem("Billed") <> 0, True, False))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control178() As Image
        Dim image As New Image()
        image.TemplateControl = Me
        image.ApplyStyleSheetSkin(Me)
        image.ID = "imgCancelled"
        image.ImageUrl = "../Img/delete.png"
        image.ToolTip = "Cancelled"
        ' Unlike the other image builders, this one has no tooltip override left to the skin. ID,
        ' URL and tooltip are all set after ApplyStyleSheetSkin, so they win over any skin values.
        AddHandler image.DataBinding, AddressOf __DataBinding__control178
        Return image
    End Function

    ''' <summary>
    ''' Shows the Cancelled icon only when the row's Cancelled column is nonzero. A zero flag
    ''' renders nothing, not an empty image.
    ''' </summary>
    Public Sub __DataBinding__control178(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim image As Image = CType(sender, Image)
        Dim container As RepeaterItem = CType(image.BindingContainer, RepeaterItem)
        image.Visible = CBool(IIf(container.DataItem("Cancelled") <> 0, True, False))
    End Sub

    ''' <summary>
    ''' Builds the first of three stop buttons in this row. Its CommandName "StopMedicine" is what
    ''' tells it apart from imgStopMode, which uses the same image and tooltip. Because the button
    ''' sits inside a RepeaterItem, a click bubbles up to the repeater's ItemCommand event with this
    ''' name and the row's CommandArgument.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control179() As ImageButton
        Dim button As New ImageButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "imgStop"
        button.ImageUrl = "../Img/Stop_Hand_Octagon.png"
        button.CommandName = "StopMedicine"
        button.ToolTip = "StopMedicine"
        ' The inline style goes through IAttributeAccessor, so it is written as a raw attribute
        ' instead of through the Style collection. CssClass then adds the classes that client
        ' script or styles use to pick out non-edit images.
        CType(button, IAttributeAccessor).SetAttribute("Style", "padding: 0px")
        button.CssClass = "NewButton ClsNotEditImg"
        AddHandler button.DataBinding, AddressOf __DataBinding__control179
        Return button
    End Function

    Public Sub __DataBinding__control179(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim button As ImageButton = CType(sender, ImageButton)
        Dim container As RepeaterItem = CType(button.BindingContainer, RepeaterItem)
        ' CommandArgument is the ItemSlno run through Val and converted back to text. For example,
        ' "12" gives "12", "12abc" gives "12", and an empty string gives "0". Val returns a
        ' Double, so "3.5" is written with the current culture's decimal separator.
        button.CommandArgument = System.Convert.ToString(Val(container.DataItem("ItemSlno").ToString()), System.Globalization.CultureInfo.CurrentCulture)
        ' Visible only when Saved is nonzero and Status does not parse to 1. For example, Saved=1
        ' with Status "2" shows the button, and Saved=1 with Status "1" hides it. Val("") is 0, so
        ' a blank Status counts as "not 1". The And operator evaluates both sides every time.
        button.Visible = CBool(IIf(container.DataItem("Saved") <> 0 And Val(container.DataItem("Status").ToString()) <> 1, True, False))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control180() As ImageButton
        Dim button As New ImageButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "imgStopMode"
        button.ImageUrl = "../Img/Stop_Hand_Octagon.png"
        ' Same look and tooltip as imgStop, but raises the "StopNewRow" command, so the
        ' ItemCommand handler can tell the two apart only by CommandName.
        button.CommandName = "StopNewRow"
        button.ToolTip = "StopMedicine"
        CType(button, IAttributeAccessor).SetAttribute("Style", "padding: 0px")
        button.CssClass = "NewButton ClsNotEditImg"
        AddHandler button.DataBinding, AddressOf __DataBinding__control180
        Return button
    End Function

    Public Sub __DataBinding__control180(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim button As ImageButton = CType(sender, ImageButton)
        Dim container As RepeaterItem = CType(button.BindingContainer, RepeaterItem)
        button.CommandArgument = System.Convert.ToString(Val(container.DataItem("ItemSlno").ToString()), System.Globalization.CultureInfo.CurrentCulture)
        ' Uses imgStop's two conditions plus a nonzero Billed flag. For example, Saved=1, Status
        ' "0" and Billed=1 show this button. In that case imgStop is shown as well, because its
        ' own conditions also hold.
        button.Visible = CBool(IIf(container.DataItem("Saved") <> 0 And Val(container.DataItem("Status").ToString()) <> 1 And container.DataItem("Billed") <> 0, True, False))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control181() As ImageButton
        Dim button As New ImageButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "imgItemStop"
        button.ImageUrl = "../Img/Stop_Hand_Octagon.png"
        ' "StopItem" is the command this row raises. The tooltip presents it as discontinuing the
        ' medicine, and its "ClsEdit" class and 2px padding set it apart from the two other stop
        ' buttons.
        button.CommandName = "StopItem"
        button.ToolTip = "Discontinue Medicine"
        CType(button, IAttributeAccessor).SetAttribute("Style", "padding: 2px;")
        button.CssClass = "NewButton ClsEdit"
        AddHandler button.DataBinding, AddressOf __DataBinding__control181
        Return button
    End Function

    Public Sub __DataBinding__control181(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim button As ImageButton = CType(sender, ImageButton)
        Dim container As RepeaterItem = CType(button.BindingContainer, RepeaterItem)
        button.CommandArgument = System.Convert.ToString(Val(container.DataItem("ItemSlno").ToString()), System.Globalization.CultureInfo.CurrentCulture)
        ' Appears for every saved row whatever its Status or Billed value. So a saved, billed row
        ' with Status other than 1 can show all three stop buttons at once.
        button.Visible = CBool(IIf(container.DataItem("Saved") <> 0, True, False))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control182() As ImageButton
        Dim button As New ImageButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        ' The edit button has no tooltip of its own, so any tooltip comes only from the skin
        ' applied above.
        button.ID = "imgDirectEdit"
        button.ImageUrl = "../Img/Edit.png"
        button.CommandName = "ItemEdit"
        CType(button, IAttributeAccessor).SetAttribute("Style", "padding: 0px")
        button.CssClass = "NewButton  ClsDirectEditimg"
        AddHandler button.DataBinding, AddressOf __DataBinding__control182
        Return button
    End Function

    ''' <summary>
    ''' Sets only CommandArgument and never touches Visible. The edit button therefore renders on
    ''' every row unless a skin or later code hides it.
    ''' </summary>
    Public Sub __DataBinding__control182(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim button As ImageButton = CType(sender, ImageButton)
        Dim container As RepeaterItem = CType(button.BindingContainer, RepeaterItem)
        button.CommandArgument = System.Convert.ToString(Val(container.DataItem("ItemSlno").ToString()), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control183() As ImageButton
        Dim button As New ImageButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "imgDelete"
        CType(button, IAttributeAccessor).SetAttribute("Style", "padding: 0px")
        ' The "RowDelete" class is set before the image and command, but nothing renders until
        ' later, so this order has no visible effect.
        button.CssClass = "NewButton RowDelete"
        button.ImageUrl = "../Img/boxclose.png"
        button.ToolTip = "Delete Row"
        button.CommandName = "DeleteRow"
        AddHandler button.DataBinding, AddressOf __DataBinding__control183
        Return button
    End Function

    Public Sub __DataBinding__control183(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim button As ImageButton = CType(sender, ImageButton)
        Dim container As RepeaterItem = CType(button.BindingContainer, RepeaterItem)
        button.CommandArgument = System.Convert.ToString(Val(container.DataItem("ItemSlno").ToString()), System.Globalization.CultureInfo.CurrentCulture)
        ' The three flags are added together and the button shows only when the sum is zero. With
        ' Billed, cancelled and DrugMarked all 0 it shows. With Billed=1 and the others 0 the sum
        ' is 1 and it is hidden. The lookups are late-bound, so each column must hold a numeric
        ' value that can be added.
        button.Visible = CBool(IIf(container.DataItem("Billed") + container.DataItem("cancelled") + container.DataItem("DrugMarked") <> 0, False, True))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control185() As DataBoundLiteralControl
        ' The (1, 1) arguments reserve one static slot and one data-bound slot. Slot 0 is filled
        ' at bind time; no static text is supplied here.
        Dim literal As New DataBoundLiteralControl(1, 1)
        AddHandler literal.DataBinding, AddressOf __DataBind__control185
        Return literal
    End Function

    Public Sub __DataBind__control185(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim container As RepeaterItem = CType(literal.BindingContainer, RepeaterItem)
        ' Writes DayNoDesc into data-bound slot 0. Convert.ToString turns DBNull into an empty
        ' string, so a missing description leaves the day cell blank instead of failing.
        literal.SetDataBoundString(0, System.Convert.ToString(container.DataItem("DayNoDesc"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control184() As Label
        ' The label has no DataBinding handler of its own. Its text comes entirely from the child
        ' literal added below, which binds when the repeater item binds its children.
        Dim label As New Label()
        label.TemplateControl = Me
        label.ApplyStyleSheetSkin(Me)
        label.ID = "lblItemDayNo"
        CType(label, IAttributeAccessor).SetAttribute("class", "lblDay")
        Dim literal As DataBoundLiteralControl = __BuildControl__control185()
        Dim parser As IParserAccessor = label
        ' AddParsedSubObject makes the literal the label's content. The label then renders the
        ' DayNoDesc text inside its span, with the "lblDay" class.
        parser.AddParsedSubObject(literal)
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control186() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hidden.TemplateControl = Me
        ' Sets type="hidden" explicitly as an attribute alongside the HtmlInputHidden control. The
        ' ID hdnItemDayNo sits beside lblItemDayNo, so the numeric day travels with the row while
        ' the label only shows its description.
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnItemDayNo"
        AddHandler hidden.DataBinding, AddressOf __DataBinding__control186
        Return hidden
    End Function

    Public Sub __DataBinding__control186(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim container As RepeaterItem = CType(hidden.BindingContainer, RepeaterItem)
        ' Stores the raw DayNo as text in the current culture. A DBNull value becomes an empty
        ' string, so code reading the field after postback must allow for a blank value.
        hidden.Value = System.Convert.ToString(container.DataItem("DayNo"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control24(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        ' Opens the row and its first cell, tdSlno. The controls built next are placed inside that
        ' cell until the closing literal below ends it.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <tr class=""TableData TableItem"" style=""height: 30px;"">" & vbCrLf & "                                            <td nowrap align=""left"" id=""tdSlno"" style=""cursor: pointer;"" >" & vbCrLf & "                                                "))
        Dim generic25 As HtmlGenericControl = __BuildControl__control25()
        parser.AddParsedSubObject(generic25)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        Dim hidden27 As HtmlInputHidden = __BuildControl__control27()
        parser.AddParsedSubObject(hidden27)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            "))
        Dim cell28 As HtmlTableCell = __BuildControl__control28()
        parser.AddParsedSubObject(cell28)
        Dim literal30 As DataBoundLiteralControl = __BuildControl__control30()
        parser.AddParsedSubObject(literal30)
        Dim button31 As ImageButton = __BuildControl__control31()
        parser.AddParsedSubObject(button31)
        Dim literal32 As DataBoundLiteralControl = __BuildControl__control32()
        parser.AddParsedSubObject(literal32)
        Dim generic33 As HtmlGenericControl = __BuildControl__control33()
        parser.AddParsedSubObject(generic33)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                             " & vbCrLf & "                                                    " & vbCrLf & "                                            </td>" & vbCrLf & "                                            "))
        Dim cell36 As HtmlTableCell = __BuildControl__control36()
        parser.AddParsedSubObject(cell36)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Dim cell39 As HtmlTableCell = __BuildControl__control39()
        parser.AddParsedSubObject(cell39)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Dim cell42 As HtmlTableCell = __BuildControl__control42()
        parser.AddParsedSubObject(cell42)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Dim cell45 As HtmlTableCell = __BuildControl__control45()
        parser.AddParsedSubObject(cell45)
        Dim literal47 As DataBoundLiteralControl = __BuildControl__control47()
        parser.AddParsedSubObject(literal47)
        Dim input48 As HtmlInputText = __BuildControl__control48()
        parser.AddParsedSubObject(input48)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                               "))
        Dim button49 As ImageButton = __BuildControl__control49()
        parser.AddParsedSubObject(button49)
        Dim literal50 As DataBoundLiteralControl = __BuildControl__control50()
        parser.AddParsedSubObject(literal50)
        Dim input51 As HtmlInputText = __BuildControl__control51()
        parser.AddParsedSubObject(input51)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        Dim generic52 As HtmlGenericControl = __BuildControl__control52()
        parser.AddParsedSubObject(generic52)
        ' Wraps the nested repeater in a div with display:none, so its rows are in the page but
        ' stay hidden until client-side code changes the style.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    <div id=""divitemMultiFreq"" style=""display:none;"">" & vbCrLf & "                                                    "))
        Dim repeater68 As Repeater = __BuildControl__control68()
        parser.AddParsedSubObject(repeater68)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </div>" & vbCrLf & "                                                    "))
        Dim generic86 As HtmlGenericControl = __BuildControl__control86()
        parser.AddParsedSubObject(generic86)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            " & vbCrLf & "                                            "))
        Dim cell90 As HtmlTableCell = __BuildControl__control90()
        parser.AddParsedSubObject(cell90)
        Dim literal93 As DataBoundLiteralControl = __BuildControl__control93()
        parser.AddParsedSubObject(literal93)
        Dim input94 As HtmlInputText = __BuildControl__control94()
        parser.AddParsedSubObject(input94)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            "))
        Dim cell95 As HtmlTableCell = __BuildControl__control95()
        parser.AddParsedSubObject(cell95)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                             "))
        Dim cell103 As HtmlTableCell = __BuildControl__control103()
        parser.AddParsedSubObject(cell103)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & vbCrLf & vbCrLf & "                                            "))
        Dim cell109 As HtmlTableCell = __BuildControl__control109()
        parser.AddParsedSubObject(cell109)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            " & vbCrLf & "                                            "))
        Dim cell168 As HtmlTableCell = __BuildControl__control168()
        parser.AddParsedSubObject(cell168)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Dim cell170 As HtmlTableCell = __BuildControl__control170()
        parser.AddParsedSubObject(cell170)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Dim cell172 As HtmlTableCell = __BuildControl__control172()
        parser.AddParsedSubObject(cell172)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Dim cell174 As HtmlTableCell = __BuildControl__control174()
        parser.AddParsedSubObject(cell174)
        ' Opens the right-aligned action cell. Everything up to the next closing literal renders
        ' in it: one button, then the three status icons, then the three stop buttons, then the
        ' edit button.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            <td align=""right"" nowrap>" & vbCrLf & "                                                "))
        Dim button175 As ImageButton = __BuildControl__control175()
        parser.AddParsedSubObject(button175)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        ' The status icons are added in a fixed order: drug marked, billed, cancelled. Each one
        ' hides itself during data binding when its flag is zero, so only the icons for set flags
        ' appear.
        Dim imageDrugMarked As Image = __BuildControl__control176()
        parser.AddParsedSubObject(imageDrugMarked)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        Dim imageBilled As Image = __BuildControl__control177()
        parser.AddParsedSubObject(imageBilled)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        Dim imageCancelled As Image = __BuildControl__control178()
        parser.AddParsedSubObject(imageCancelled)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        Dim buttonStop As ImageButton = __BuildControl__control179()
        parser.AddParsedSubObject(buttonStop)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        Dim buttonStopMode As ImageButton = __BuildControl__control180()
        parser.AddParsedSubObject(buttonStopMode)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                                    "))
        Dim buttonItemStop As ImageButton = __BuildControl__control181()
        parser.AddParsedSubObject(buttonItemStop)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                 "))
        Dim buttonDirectEdit As ImageButton = __BuildControl__control182()
        parser.AddParsedSubObject(buttonDirectEdit)
        ' Closes the action cell and opens a separate cell for the delete button. Delete therefore
        ' keeps its own column even when every icon and button in the previous cell is hidden.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            " & vbCrLf & "                                            <td nowrap>" & vbCrLf & "                                                "))
        Dim buttonDelete As ImageButton = __BuildControl__control183()
        parser.AddParsedSubObject(buttonDelete)
        ' The final cell carries the ClsdayNo class. It holds the visible day label followed by
        ' the hidden DayNo field, and then the row is closed.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            <td nowrap class=""ClsdayNo"">" & vbCrLf & "                                                "))
        Dim labelDayNo As Label = __BuildControl__control184()
        parser.AddParsedSubObject(labelDayNo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        Dim hiddenDayNo As HtmlInputHidden = __BuildControl__control186()
        parser.AddParsedSubObject(hiddenDayNo)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            " & vbCrLf & "                                        </tr>" & vbCrLf & "                                    "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control188() As HtmlInputCheckBox
        Dim checkBox As New HtmlInputCheckBox()
        checkBox.TemplateControl = Me
        CType(checkBox, IAttributeAccessor).SetAttribute("type", "checkbox")
        checkBox.ID = "chkExtMed"
        CType(checkBox, IAttributeAccessor).SetAttribute("title", "External Medicine")
        Return checkBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control190() As HtmlInputText
        Dim input As New HtmlInputText()
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtGeneric"
        CType(input, IAttributeAccessor).SetAttribute("placeholder", "Search Generic Name...")
        input.ID = "txtGeneric"
        ' Browser autocomplete and spellcheck are turned off, so the browser's own suggestions do
        ' not cover the search field. MaxLength 100 caps the typed name on the client.
        CType(input, IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(input, IAttributeAccessor).SetAttribute("spellcheck", "false")
        CType(input, IAttributeAccessor).SetAttribute("style", "width: 95%;")
        input.MaxLength = 100
        ' The "Mandatory" class marks the field for styling or client checks. Nothing in this
        ' builder enforces that a value is entered.
        CType(input, IAttributeAccessor).SetAttribute("class", "Mandatory")
        Return input
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control191() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "txtFootGenericCode"
        Return hidden
    End Function
End Class
End Namespace
