Namespace ASP
Partial Public Class emr_ipprescriptions_aspx
    Inherits Global.EMR_IPPrescriptions

    '''<summary>
    '''__BuildControl__control48 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control48() As System.Web.UI.HtmlControls.HtmlInputText

        ' Builds the editable frequency text box for one repeater row. Only fixed attributes are
        ' set here. The row's value and its enabled state are filled in later by
        ' __DataBinding__control48, when the containing item is data-bound.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputText
        ctrl = New System.Web.UI.HtmlControls.HtmlInputText

        ' Sets this page as the template control, so behaviour that depends on the owning template
        ' control, such as resolving relative URLs, works against the page.
        ctrl.TemplateControl = Me

        '
        'txtItemFrequency
        '
        ctrl.Attributes("type") = "text"
        ' This is the raw HTML class attribute, because HtmlInputText has no CssClass property.
        ' The route box and the clock button also carry ClsEdit, so styling or script aimed at
        ' that class reaches all three.
        ctrl.Attributes("class") = "ClsEdit"
        ' The ID is unique only within its naming container, which for a repeated row is the
        ' RepeaterItem. Server code looking for this box in a given row must call FindControl on
        ' that item, not on the page.
        ctrl.ID = "txtItemFrequency"
        ctrl.Attributes("style") = "width:93%;"
        ' The handler runs only when DataBind reaches this control. Until the containing item is
        ' bound, Value stays empty and the box stays enabled.
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control48

        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control48 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control48(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.HtmlControls.HtmlInputText

        ' The build method above wires this handler to an HtmlInputText, so the cast matches the
        ' control that raised DataBinding.
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputText)

        ' DataItem is read through the binding container, and the cast throws InvalidCastException
        ' if that container is not a RepeaterItem. The box therefore works only inside a Repeater
        ' template as written.
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' Shows Frequency when it has a value and falls back to Multidosage when Frequency is
        ' DBNull. Example: Frequency = DBNull and Multidosage = "1-0-1" gives "1-0-1", while
        ' Frequency = "TDS" gives "TDS". IIf is an ordinary function, so both branches are
        ' evaluated before it chooses. The row must therefore hold both columns, and Multidosage
        ' is read and converted even when Frequency wins.
        target.Value = Convert.ToString(IIf(IsDBNull(Container.DataItem("Frequency")), Container.DataItem("Multidosage").ToString(), Container.DataItem("Frequency").ToString()), System.Globalization.CultureInfo.CurrentCulture)
        ' Locks the box when Billed or DrugMarked is nonzero. Both are compared late-bound against
        ' 0, and Or does not short-circuit, so both columns are read on every row. Example: Billed
        ' = 0 and DrugMarked = 1 gives True (disabled), while both 0 gives False. A disabled input
        ' renders with the disabled attribute, and browsers do not post its value, so edits cannot
        ' come back from a locked row.
        target.Disabled = IIf(Container.DataItem("Billed") <> 0 Or Container.DataItem("DrugMarked") <> 0, True, False)
    End Sub

    '''<summary>
    '''__BuildControl__control49 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control49() As System.Web.UI.WebControls.ImageButton

        ' Builds the small clock image button shown beside the frequency box. It displays no data.
        ' Binding only gives it the row's ItemSlno as its command argument, so a click can name
        ' its row.
        Dim ctrl As System.Web.UI.WebControls.ImageButton
        ctrl = New System.Web.UI.WebControls.ImageButton

        ctrl.TemplateControl = Me
        ' Applies this control type's skin from the page's StyleSheetTheme, if one is set.
        ' Properties assigned after this call override anything the skin set.
        ctrl.ApplyStyleSheetSkin(Me)

        '
        'ImgItemFreqClock
        '
        ctrl.ImageUrl = "../Img/alarm_clock.png"
        ' The negative top margin lifts the 9px icon 21px, and float: right pushes it to the right
        ' edge of its cell, so it sits over the line above rather than on its own line.
        ctrl.Attributes("Style") = "width: 9px; margin-top: -21px;float: right; position: relative;"
        ' A click posts back and bubbles up as a command with this name, so the containing data
        ' control raises ItemCommand. A handler there must test for this exact string; renaming it
        ' on one side only leaves the click with no effect.
        ctrl.CommandName = "btnItemFrequency"
        ' This is a WebControl, so its classes go through CssClass rather than the raw attribute
        ' used by the text boxes. Both NewButton and ClsEdit end up in the rendered class
        ' attribute.
        ctrl.CssClass = "NewButton ClsEdit"
        ctrl.ID = "ImgItemFreqClock"
        ' The tooltip renders as the HTML title attribute of the image input.
        ctrl.ToolTip = "Frequency Time"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control49

        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control49 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control49(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.WebControls.ImageButton

        target = CType(sender, System.Web.UI.WebControls.ImageButton)

        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' Gives the command handler the row's ItemSlno as a string. Example: ItemSlno = 3 gives
        ' CommandArgument "3". CommandArgument is kept in view state, so a postback click carries
        ' the value from the last bind, not a fresh lookup.
        target.CommandArgument = Convert.ToString(Container.DataItem("ItemSlno"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control50 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control50() As System.Web.UI.DataBoundLiteralControl

        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ' Sets up two static strings and one bound slot. They render as static 0, bound 0, static
        ' 1, so the bound text lands between the opening label tag and its closing tag.
        ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        ctrl.TemplateControl = Me
        ' Closes the cell opened earlier in the template and opens a nowrap cell holding a
        ' ClsNotEdit label. Because these tags are static text, they must stay balanced with the
        ' template markup around this control.
        ctrl.SetStaticString(0, ChrW(13) & ChrW(10) & "                    " & ChrW(13) & ChrW(10) & "                                            </td>" & ChrW(13) & ChrW(10) & "                                            <td nowrap>" & ChrW(13) & ChrW(10) & "                                            <label class=""ClsNotEdit"" >")
        ctrl.SetStaticString(1, "</label>" & ChrW(13) & ChrW(10) & "                                                ")
        AddHandler ctrl.DataBinding, AddressOf __DataBind__control50

        Return ctrl
    End Function

    '''<summary>
    '''__DataBind__control50 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control50(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.DataBoundLiteralControl

        target = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' Fills the single bound slot with Route as the label's text. A DBNull Route becomes an
        ' empty string, which gives an empty label rather than an error.
        target.SetDataBoundString(0, Convert.ToString(Container.DataItem("Route"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control51 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control51() As System.Web.UI.HtmlControls.HtmlInputText

        ' Builds the editable route box. It binds the same Route column as the read-only label
        ' above, so after binding both show the same text.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputText
        ctrl = New System.Web.UI.HtmlControls.HtmlInputText

        ctrl.TemplateControl = Me

        '
        'txtItemRoute
        '
        ctrl.Attributes("type") = "text"
        ctrl.Attributes("class") = "ClsEdit"
        ctrl.ID = "txtItemRoute"
        ctrl.Attributes("style") = "width:88%;"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control51

        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control51 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control51(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.HtmlControls.HtmlInputText

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputText)

        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' Loads Route into the box as is. As with the label, DBNull becomes an empty string.
        target.Value = Convert.ToString(Container.DataItem("Route"), System.Globalization.CultureInfo.CurrentCulture)
        ' Uses the same lock rule as the frequency box, so on a billed or drug-marked row the
        ' frequency and route inputs are disabled together. Changing the rule in one handler only
        ' would leave such a row half editable.
        target.Disabled = IIf(Container.DataItem("Billed") <> 0 Or Container.DataItem("DrugMarked") <> 0, True, False)
    End Sub

    '''<summary>
    '''__BuildControl__control54 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control54(ByVal __ctrl As System.Web.UI.Control)

        ' Fills the saved-frequency repeater's header template. The framework calls this once per
        ' bind, into the header item.
        Dim __parser As System.Web.UI.IParserAccessor


        __parser = __ctrl

        ' The header markup is not inline. It is read from the page's compiled literal resource,
        ' at the given offset and length, so these numbers must keep matching that resource.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4349, 836, True))
    End Sub

    '''<summary>
    '''__BuildControl__control56 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control56() As System.Web.UI.HtmlControls.HtmlInputHidden

        ' Builds a hidden input for the row's FreqId. Hidden inputs post their value with the
        ' form, so postback code or client script can read each row's frequency id.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl.TemplateControl = Me

        '
        'hdnFreqId
        '
        ctrl.Attributes("type") = "hidden"
        ' Unless ClientIDMode is changed, the rendered id is prefixed by the repeater's and item's
        ' naming containers. Script must use the generated ClientID, not the bare hdnFreqId.
        ctrl.ID = "hdnFreqId"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control56

        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control56 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control56(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' Writes FreqId as a string. A DBNull value becomes an empty string, so the hidden field
        ' renders with an empty value.
        target.Value = Convert.ToString(Container.DataItem("FreqId"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control57 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control57() As System.Web.UI.HtmlControls.HtmlInputHidden

        ' Builds a hidden input for the row's FreqName.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl.TemplateControl = Me

        '
        'hdnFreqName
        '
        ctrl.Attributes("type") = "hidden"
        ctrl.ID = "hdnFreqName"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control57

        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control57 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control57(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' FreqName is bound twice per row: into this hidden field and into the visible text
        ' rendered by control61. Both come from one column, so they match after each bind.
        target.Value = Convert.ToString(Container.DataItem("FreqName"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control58 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control58() As System.Web.UI.HtmlControls.HtmlInputHidden

        ' Builds a hidden input for the row's ItemCode.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl.TemplateControl = Me

        '
        'hdnItemCode
        '
        ctrl.Attributes("type") = "hidden"
        ctrl.ID = "hdnItemCode"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control58

        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control58 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control58(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' Writes ItemCode as a string, with DBNull giving an empty value.
        target.Value = Convert.ToString(Container.DataItem("ItemCode"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control59 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control59() As System.Web.UI.HtmlControls.HtmlInputHidden

        ' Builds a hidden input for the row's FMNTime.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl.TemplateControl = Me

        '
        'hdnFMNTime
        '
        ctrl.Attributes("type") = "hidden"
        ctrl.ID = "hdnFMNTime"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control59

        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control59 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control59(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' FMNTime also feeds the visible txtFreqTime box. After an edit, this hidden copy still
        ' holds the value from the last bind unless script changes it.
        target.Value = Convert.ToString(Container.DataItem("FMNTime"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control60 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control60() As System.Web.UI.HtmlControls.HtmlInputHidden

        ' Builds a hidden input for the row's FreqCode.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl.TemplateControl = Me

        '
        'hdnFreqCode
        '
        ctrl.Attributes("type") = "hidden"
        ctrl.ID = "hdnFreqCode"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control60

        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control60 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control60(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' Writes FreqCode as a string, with DBNull giving an empty value.
        target.Value = Convert.ToString(Container.DataItem("FreqCode"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control61 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control61() As System.Web.UI.DataBoundLiteralControl

        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ' Uses the same two-static, one-bound layout as control50, but both static strings are
        ' only a line break and indentation. The output is whitespace, FreqName, whitespace, so
        ' the name shows as plain text in the row's first cell.
        ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, ChrW(13) & ChrW(10) & "                                                                    ")
        ctrl.SetStaticString(1, ChrW(13) & ChrW(10) & "                                                                    ")
        AddHandler ctrl.DataBinding, AddressOf __DataBind__control61

        Return ctrl
    End Function

    '''<summary>
    '''__DataBind__control61 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control61(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.DataBoundLiteralControl

        target = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' The only bound slot takes FreqName. A DBNull name renders nothing visible.
        target.SetDataBoundString(0, Convert.ToString(Container.DataItem("FreqName"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control62 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control62() As System.Web.UI.HtmlControls.HtmlInputHidden

        ' Builds a hidden input for the row's AutoTimeChange value.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl.TemplateControl = Me

        '
        'hdnAutoTimeChange
        '
        ctrl.Attributes("type") = "hidden"
        ctrl.ID = "hdnAutoTimeChange"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control62

        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control62 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control62(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' Writes AutoTimeChange as a string. A DBNull value posts back as an empty string.
        target.Value = Convert.ToString(Container.DataItem("AutoTimeChange"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control63 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control63() As System.Web.UI.HtmlControls.HtmlInputHidden

        ' Builds a hidden input for the row's quantity.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl.TemplateControl = Me

        '
        'hdnQty
        '
        ctrl.Attributes("type") = "hidden"
        ctrl.ID = "hdnQty"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control63

        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control63 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control63(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' Formats the qty column under the current thread culture. Example: a decimal 2.5 becomes
        ' "2.5" under an English culture but "2,5" under a comma-decimal culture. Code that parses
        ' this field back must use the same culture.
        target.Value = Convert.ToString(Container.DataItem("qty"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control64 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control64() As System.Web.UI.HtmlControls.HtmlInputHidden

        ' Builds a hidden input for the row's PDC_SLNO column.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl.TemplateControl = Me

        '
        'hdnPdcSlno
        '
        ctrl.Attributes("type") = "hidden"
        ctrl.ID = "hdnPdcSlno"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control64

        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control64 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control64(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' Writes PDC_SLNO as a string. Its column name differs in case and style from the other
        ' bound columns, so the data source must spell it exactly.
        target.Value = Convert.ToString(Container.DataItem("PDC_SLNO"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control65 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control65() As System.Web.UI.HtmlControls.HtmlInputHidden

        ' Builds a hidden input for the row's Slno column.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl.TemplateControl = Me

        '
        'hdnfreqItemSlno
        '
        ctrl.Attributes("type") = "hidden"
        ctrl.ID = "hdnfreqItemSlno"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control65

        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control65 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control65(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' This field takes Slno, not the ItemSlno that the clock button sends as its command
        ' argument. The two come from different columns of the data item.
        target.Value = Convert.ToString(Container.DataItem("Slno"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control66 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control66() As System.Web.UI.HtmlControls.HtmlInputText

        ' Builds the visible time text box for a saved-frequency row.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputText
        ctrl = New System.Web.UI.HtmlControls.HtmlInputText

        ctrl.TemplateControl = Me

        '
        'txtFreqTime
        '
        ctrl.Attributes("type") = "text"
        ' Unlike txtItemFrequency and txtItemRoute, this box gets no class or style attribute. Its
        ' binding never sets Disabled, so it stays editable whatever the row's Billed or
        ' DrugMarked values.
        ctrl.ID = "txtFreqTime"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control66

        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control66 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control66(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.HtmlControls.HtmlInputText

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputText)

        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' Shows FMNTime, the same column stored in hdnFMNTime, so the editable and hidden copies
        ' start equal on each bind.
        target.Value = Convert.ToString(Container.DataItem("FMNTime"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control55 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control55(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor


        __parser = __ctrl

        ' Builds one table row per data item, with children rendered in the order they are added.
        ' The first cell holds hidden FreqId, FreqName, ItemCode, FMNTime and FreqCode, then the
        ' visible FreqName text, then hidden AutoTimeChange, qty, PDC_SLNO and Slno. The second
        ' cell holds the time text box.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                                            <tr>" & ChrW(13) & ChrW(10) & "                                                                <td>" & ChrW(13) & ChrW(10) & "                                                                    "))
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl1 = Me.__BuildControl__control56
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                                                    "))
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl2 = Me.__BuildControl__control57
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                                                    "))
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl3 = Me.__BuildControl__control58
        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                                                    "))
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl4 = Me.__BuildControl__control59
        __parser.AddParsedSubObject(__ctrl4)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                                                    "))
        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl5 = Me.__BuildControl__control60
        __parser.AddParsedSubObject(__ctrl5)

        ' No whitespace literal goes before this control, because control61's own static strings
        ' supply the line break and indentation around the name.
        Dim __ctrl6 As System.Web.UI.DataBoundLiteralControl

        __ctrl6 = Me.__BuildControl__control61
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl7 = Me.__BuildControl__control62
        __parser.AddParsedSubObject(__ctrl7)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                                                    "))
        Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl8 = Me.__BuildControl__control63
        __parser.AddParsedSubObject(__ctrl8)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                                                    "))
        Dim __ctrl9 As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl9 = Me.__BuildControl__control64
        __parser.AddParsedSubObject(__ctrl9)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                                                    "))
        Dim __ctrl10 As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl10 = Me.__BuildControl__control65
        __parser.AddParsedSubObject(__ctrl10)

        ' Closes the first cell and opens the second. Every row therefore has exactly two cells,
        ' which must line up with the header's columns.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                            </td>" & ChrW(13) & ChrW(10) & "                                                                <td>" & ChrW(13) & ChrW(10) & "                                                                    "))
        Dim __ctrl11 As System.Web.UI.HtmlControls.HtmlInputText

        __ctrl11 = Me.__BuildControl__control66
        __parser.AddParsedSubObject(__ctrl11)

        ' Closes the row. The trailing whitespace separates this row from the next item's markup.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                                                </td>" & ChrW(13) & ChrW(10) & "                                                            </tr>" & ChrW(13) & ChrW(10) & "                                                            "))
    End Sub

    '''<summary>
    '''__BuildControl__control67 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control67(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor


        __parser = __ctrl

        ' The footer emits only the closing table tag. The table it closes must be opened earlier
        ' in the rendered output, or the HTML will not balance.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                                         </table>" & ChrW(13) & ChrW(10) & "                                                        "))
    End Sub

    '''<summary>
    '''__BuildControl__control53 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control53() As System.Web.UI.WebControls.Repeater

        Dim ctrl As System.Web.UI.WebControls.Repeater
        ctrl = New System.Web.UI.WebControls.Repeater

        ' Each template wraps a build method in CompiledTemplateBuilder. The Repeater creates the
        ' header and footer once per bind, even when the data source is empty, so an empty source
        ' still renders the header and footer markup.
        ctrl.HeaderTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf __BuildControl__control54)
        ' The item template is built once per data row, into a fresh RepeaterItem. With no
        ' AlternatingItemTemplate set, every row uses this layout.
        ctrl.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf __BuildControl__control55)
        ctrl.FooterTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf __BuildControl__control67)

        '
        'rptSavedFreq
        '
        ctrl.ID = "rptSavedFreq"

        ' No DataSource is set here, so the repeater renders nothing until other code sets one and
        ' calls DataBind. Each row must supply FreqId, FreqName, ItemCode, FMNTime, FreqCode,
        ' AutoTimeChange, qty, PDC_SLNO and Slno.
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control52 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control52() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Wraps the saved-frequency repeater in a div, placing the resource-based markup before
        ' it.
        ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        ctrl.TemplateControl = Me

        '
        'divItemfreq
        '
        ctrl.ID = "divItemfreq"
        ctrl.Attributes("class") = "LGShadow LGBorder divFreqselection"
        ' display: none makes the div render hidden. It appears only if its style is changed after
        ' the page loads, and the 38% width is relative to its containing element.
        ctrl.Attributes("style") = "display: none; width: 38%;"
        Dim __ctrl As System.Web.UI.WebControls.Repeater

        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        ' Adds the div's leading markup from the compiled literal resource, by offset and length,
        ' ahead of the repeater, so it renders before the repeater's header.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5185, 874, True))

        __ctrl = Me.__BuildControl__control53
        ' The repeater is added after the resource literal, so its header, rows and footer render
        ' inside this div after that markup.
        __parser.AddParsedSubObject(__ctrl)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                                    "))

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control70 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control70() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds a th header cell for the description column.
        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("th")

        ctrl.TemplateControl = Me

        '
        'hdrDescription
        '
        ctrl.Attributes("style") = "width: 126px;display:none;"
        ' The style set just before hides this cell with display:none. The header still renders
        ' and keeps its left alignment, but it takes no visible space.
        ctrl.Align = "left"
        ctrl.ID = "hdrDescription"
        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        ' The cell text is static, "Description" plus whitespace. No data is bound into this
        ' header.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Description" & ChrW(13) & ChrW(10) & "                                                                    "))

        Return ctrl
    End Function

End Class
End Namespace
