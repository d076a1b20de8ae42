Option Explicit On


Namespace ASP
Partial Public Class emr_ipprescriptions_aspx
    Inherits Global.EMR_IPPrescriptions

    '''<summary>
    '''__DataBinding__control160 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control160(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Runs once for each Repeater row while the Repeater data-binds. It copies the row's
        ' opnkey column into a hidden input, so the value is written into the page and is posted
        ' back with the form. The builder that creates this field is called from
        ' __BuildControl__control109 below.
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        ' sender is the control whose DataBinding event fired. The cast throws
        ' InvalidCastException if this handler is ever attached to a control that is not an
        ' HtmlInputHidden.
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        ' BindingContainer is the nearest container that carries the current data item. The cast
        ' only succeeds when the field sits in a Repeater item template and is not nested inside
        ' another data-bound container; otherwise it throws.
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The column lookup is late-bound by name, so the bound row object must expose a default
        ' indexer taking a string, and a misspelt or absent column fails at run time.
        ' Convert.ToString turns Nothing or DBNull into an empty string, so a null opnkey renders
        ' an empty field rather than failing.
        target.Value = Convert.ToString(Container.DataItem("opnkey"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control161 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control161() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds a new hidden input each time the row template is instantiated, so every Repeater
        ' item owns a separate instance. The ID only has to be unique within one item, because the
        ' item is a naming container and prefixes the client-side name.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        ' Writes the type attribute through the attribute accessor, the same way an attribute from
        ' the markup would be stored, so it is rendered exactly as given.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")

        ctrl.ID = "hidDoCode"
        ' Attaching this handler is what makes the field receive the row's DoCode value. Without
        ' it the field is still created but renders with an empty value.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control161

        __BuildControl__control161 = ctrl
    End Function

    '''<summary>
    '''__DataBinding__control161 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control161(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Copies DoCode as text. A numeric code such as 1234 becomes "1234", and a null column
        ' becomes an empty string.
        target.Value = Convert.ToString(Container.DataItem("DoCode"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control162 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control162() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ' Same pattern as the other hidden fields, but the resulting field has no DataBinding
        ' handler.
        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")

        ' With no binding handler, nothing in this file gives hdnItemEdited a value, so it starts
        ' empty for every row. Whatever it holds after a postback comes from the submitted form,
        ' not from the data row.
        ctrl.ID = "hdnItemEdited"

        __BuildControl__control162 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control163 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control163() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ' Creates the per-row hidden field for Dr_slno; it is filled only through the handler
        ' attached two steps later.
        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")

        ctrl.ID = "hidDrslno"
        ' The handler is hooked before the control is returned, so it is already in place when the
        ' Repeater raises DataBinding on the item.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control163

        __BuildControl__control163 = ctrl
    End Function

    '''<summary>
    '''__DataBinding__control163 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control163(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Dr_slno is written in the current culture's text form. A whole number such as 42 reads
        ' "42" under any culture, while a null value gives an empty string.
        target.Value = Convert.ToString(Container.DataItem("Dr_slno"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control164 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control164() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ' Creates the per-row hidden field that carries the ActMedRptReason column.
        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")

        ctrl.ID = "hidActMedRptReason"
        ' Without this handler, hidActMedRptReason would always render empty.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control164

        __BuildControl__control164 = ctrl
    End Function

    '''<summary>
    '''__DataBinding__control164 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control164(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Free-text columns are copied unchanged. The hidden input encodes the value when it
        ' renders its value attribute, so quotes or angle brackets in the reason do not break the
        ' markup.
        target.Value = Convert.ToString(Container.DataItem("ActMedRptReason"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control165 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control165() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ' Creates the per-row hidden field for BillQty; the quantity travels as text and must be
        ' parsed again wherever it is read.
        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")

        ctrl.ID = "hidBillQty"
        ' Binding is the only place this field receives the quantity, so rows that are never
        ' data-bound keep whatever value was posted back.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control165

        __BuildControl__control165 = ctrl
    End Function

    '''<summary>
    '''__DataBinding__control165 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control165(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The quantity is formatted with CurrentCulture, so the decimal separator follows the
        ' thread culture. For example, 12.5 becomes "12.5" under en-US and "12,5" under de-DE, and
        ' any code that parses the field must expect the same culture.
        target.Value = Convert.ToString(Container.DataItem("BillQty"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control166 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control166() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ' Creates the per-row hidden field for the Scheme column.
        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")

        ctrl.ID = "hidScheme"
        ' Hooks Scheme binding; the field's ID and the column name differ only in the "hid"
        ' prefix.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control166

        __BuildControl__control166 = ctrl
    End Function

    '''<summary>
    '''__DataBinding__control166 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control166(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' A null Scheme becomes an empty string here, so a reader of the field cannot tell a null
        ' Scheme from an empty one.
        target.Value = Convert.ToString(Container.DataItem("Scheme"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control167 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control167() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ' Creates the per-row hidden field whose ID is hdnPrescDr but whose value comes from the
        ' doctorname column, not a column with a matching name.
        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")

        ctrl.ID = "hdnPrescDr"
        ' This pairing of ID and column is fixed only here, so renaming either side means changing
        ' this handler and every place that looks up hdnPrescDr.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control167

        __BuildControl__control167 = ctrl
    End Function

    '''<summary>
    '''__DataBinding__control167 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control167(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Copies doctorname as text; an empty or null name yields an empty field value.
        target.Value = Convert.ToString(Container.DataItem("doctorname"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control109 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control109() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds one td cell per row that holds a long, fixed sequence of child controls: a
        ' leading pair of controls, then hidden inputs from __BuildControl__control112 through
        ' __BuildControl__control167, with whitespace literals between them. The order of the
        ' AddParsedSubObject calls sets both the rendered HTML order and the index of each child
        ' in the cell's Controls collection.
        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' Makes this page the cell's template control, so members that work through
        ' TemplateControl resolve against this page.
        ctrl.TemplateControl = Me
        ' NoWrap renders the nowrap attribute, so the cell's content stays on one line.
        ctrl.NoWrap = True
        ' The style and class attributes are stored as raw strings and rendered exactly as
        ' written; the ID is set between them without affecting either.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align: right;")
        ctrl.ID = "tdItemtotalqty"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsContinuePresc")

        ' Children are added through IParserAccessor.AddParsedSubObject, the same path the page
        ' parser uses for markup children, so the cell treats them as its parsed content.
        Dim __ctrl As System.Web.UI.IParserAccessor

        __ctrl = ctrl

        ' The first child is built and appended straight away; each __BuildControl__ call returns
        ' a new control, so no instance is shared between rows.
        __ctrl.AddParsedSubObject(__BuildControl__control110)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputText
        __ctrl1 = __BuildControl__control111

        __ctrl.AddParsedSubObject(__ctrl1)

        ' Each LiteralControl reproduces the line break and indentation between tags. Removing
        ' these changes only the whitespace in the HTML, but it does shift the positions of the
        ' children in Controls.
        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))

        Dim genericNameHidden As System.Web.UI.HtmlControls.HtmlInputHidden
        ' The generic-name hidden field is kept in a local before being appended, like the other
        ' children; only the local's name differs.
        genericNameHidden = __BuildControl__control112
        __ctrl.AddParsedSubObject(genericNameHidden)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))

        __ctrl.AddParsedSubObject(__BuildControl__control113)

        ' This literal holds two line breaks because the markup has a blank line at this point; it
        ' carries no data.
        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl2 = __BuildControl__control114

        __ctrl.AddParsedSubObject(__ctrl2)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl50 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl50 = __BuildControl__control115

        __ctrl.AddParsedSubObject(__ctrl50)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl51 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl51 = __BuildControl__control116

        __ctrl.AddParsedSubObject(__ctrl51)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl52 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl52 = __BuildControl__control117

        __ctrl.AddParsedSubObject(__ctrl52)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl53 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl53 = __BuildControl__control118

        __ctrl.AddParsedSubObject(__ctrl53)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl54 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl54 = __BuildControl__control119

        __ctrl.AddParsedSubObject(__ctrl54)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl55 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl55 = __BuildControl__control120

        __ctrl.AddParsedSubObject(__ctrl55)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl56 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl56 = __BuildControl__control121

        __ctrl.AddParsedSubObject(__ctrl56)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl57 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl57 = __BuildControl__control122

        __ctrl.AddParsedSubObject(__ctrl57)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl58 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl58 = __BuildControl__control123

        __ctrl.AddParsedSubObject(__ctrl58)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl59 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl59 = __BuildControl__control124

        __ctrl.AddParsedSubObject(__ctrl59)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl60 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl60 = __BuildControl__control125

        __ctrl.AddParsedSubObject(__ctrl60)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl61 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl61 = __BuildControl__control126

        __ctrl.AddParsedSubObject(__ctrl61)

        ' Again a doubled line break, taken from a blank line in the markup; whitespace literals
        ' like this one are the only non-control children of the cell.
        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                 "))
        Dim __ctrl62 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl62 = __BuildControl__control127

        __ctrl.AddParsedSubObject(__ctrl62)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl63 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl63 = __BuildControl__control128

        __ctrl.AddParsedSubObject(__ctrl63)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                 "))

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl3 = __BuildControl__control129

        __ctrl.AddParsedSubObject(__ctrl3)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))
        Dim __ctrl64 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl64 = __BuildControl__control130

        __ctrl.AddParsedSubObject(__ctrl64)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl65 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl65 = __BuildControl__control131

        __ctrl.AddParsedSubObject(__ctrl65)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl66 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl66 = __BuildControl__control132

        __ctrl.AddParsedSubObject(__ctrl66)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl67 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl67 = __BuildControl__control133

        __ctrl.AddParsedSubObject(__ctrl67)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl68 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl68 = __BuildControl__control134

        __ctrl.AddParsedSubObject(__ctrl68)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl69 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl69 = __BuildControl__control135

        __ctrl.AddParsedSubObject(__ctrl69)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl70 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl70 = __BuildControl__control136

        __ctrl.AddParsedSubObject(__ctrl70)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl71 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl71 = __BuildControl__control137

        __ctrl.AddParsedSubObject(__ctrl71)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl72 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl72 = __BuildControl__control138

        __ctrl.AddParsedSubObject(__ctrl72)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl73 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl73 = __BuildControl__control139

        __ctrl.AddParsedSubObject(__ctrl73)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl74 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl74 = __BuildControl__control140

        __ctrl.AddParsedSubObject(__ctrl74)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl75 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl75 = __BuildControl__control141

        __ctrl.AddParsedSubObject(__ctrl75)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl76 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl76 = __BuildControl__control142

        __ctrl.AddParsedSubObject(__ctrl76)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl77 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl77 = __BuildControl__control143

        __ctrl.AddParsedSubObject(__ctrl77)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl78 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl78 = __BuildControl__control144

        __ctrl.AddParsedSubObject(__ctrl78)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl79 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl79 = __BuildControl__control145

        __ctrl.AddParsedSubObject(__ctrl79)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl80 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl80 = __BuildControl__control146

        __ctrl.AddParsedSubObject(__ctrl80)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl81 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl81 = __BuildControl__control147

        __ctrl.AddParsedSubObject(__ctrl81)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl82 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl82 = __BuildControl__control148

        __ctrl.AddParsedSubObject(__ctrl82)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl83 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl83 = __BuildControl__control149

        __ctrl.AddParsedSubObject(__ctrl83)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl84 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl84 = __BuildControl__control150

        __ctrl.AddParsedSubObject(__ctrl84)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl85 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl85 = __BuildControl__control151

        __ctrl.AddParsedSubObject(__ctrl85)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl86 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl86 = __BuildControl__control152

        __ctrl.AddParsedSubObject(__ctrl86)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl87 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl87 = __BuildControl__control153

        __ctrl.AddParsedSubObject(__ctrl87)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl88 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl88 = __BuildControl__control154

        __ctrl.AddParsedSubObject(__ctrl88)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl89 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl89 = __BuildControl__control155

        __ctrl.AddParsedSubObject(__ctrl89)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl90 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl90 = __BuildControl__control156

        __ctrl.AddParsedSubObject(__ctrl90)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl91 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl91 = __BuildControl__control157

        __ctrl.AddParsedSubObject(__ctrl91)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl92 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl92 = __BuildControl__control158

        __ctrl.AddParsedSubObject(__ctrl92)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl93 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl93 = __BuildControl__control159

        __ctrl.AddParsedSubObject(__ctrl93)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl94 As System.Web.UI.HtmlControls.HtmlInputHidden
        ' From here on the cell receives the opnkey, hidDoCode, hdnItemEdited, hidDrslno,
        ' hidActMedRptReason, hidBillQty, hidScheme and hdnPrescDr fields defined in this file, in
        ' that order.
        __ctrl94 = __BuildControl__control160

        __ctrl.AddParsedSubObject(__ctrl94)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl95 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl95 = __BuildControl__control161

        __ctrl.AddParsedSubObject(__ctrl95)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl96 As System.Web.UI.HtmlControls.HtmlInputHidden
        ' hdnItemEdited is appended like the bound fields, even though it has no binding handler
        ' of its own.
        __ctrl96 = __BuildControl__control162

        __ctrl.AddParsedSubObject(__ctrl96)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                 "))
        Dim __ctrl97 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl97 = __BuildControl__control163

        __ctrl.AddParsedSubObject(__ctrl97)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl98 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl98 = __BuildControl__control164

        __ctrl.AddParsedSubObject(__ctrl98)

        ' Unlike its neighbours, this literal begins with spaces before the line break, mirroring
        ' the indentation left on that markup line.
        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("                                                 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                 "))
        Dim __ctrl99 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl99 = __BuildControl__control165

        __ctrl.AddParsedSubObject(__ctrl99)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                 "))
        Dim __ctrl100 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl100 = __BuildControl__control166

        __ctrl.AddParsedSubObject(__ctrl100)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        Dim __ctrl101 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl101 = __BuildControl__control167

        __ctrl.AddParsedSubObject(__ctrl101)

        ' The closing literal restores the indentation before the cell's end tag. The cell is
        ' returned only after all of its children are attached, so callers receive it fully
        ' populated.
        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))
        __BuildControl__control109 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control169 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control169() As System.Web.UI.WebControls.Label
        ' Builds the lblStatus label that sits inside the tdItemFavourites cell built next.
        Dim ctrl As System.Web.UI.WebControls.Label

        ctrl = New System.Web.UI.WebControls.Label
        ' The page's stylesheet-theme skin for Label is applied first, so the ID and Text assigned
        ' afterwards override anything the skin sets.
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "lblStatus"
        ' The label starts with empty text, and no binding handler is attached, so nothing in this
        ' file fills it for a row.
        ctrl.Text = ""

        __BuildControl__control169 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control168 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control168() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds the tdItemFavourites cell, which holds only the lblStatus label between two
        ' whitespace literals.
        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.TemplateControl = Me
        ctrl.NoWrap = True
        ctrl.ID = "tdItemFavourites"
        ' Both class names go into a single class attribute, so the cell picks up the styles of
        ' both lblstatusClass and ClsStatus.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "lblstatusClass ClsStatus")

        Dim __ctrl As System.Web.UI.IParserAccessor

        __ctrl = ctrl

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))

        Dim __ctrl102 As System.Web.UI.WebControls.Label
        ' The label is built by its own function and appended here, so every row gets its own
        ' lblStatus.
        __ctrl102 = __BuildControl__control169

        __ctrl.AddParsedSubObject(__ctrl102)

        ' This literal is mostly trailing spaces from the markup line, plus the line break and
        ' indentation before the closing tag.
        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("                                                                                               " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))
        __BuildControl__control168 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control171 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control171() As System.Web.UI.HtmlControls.HtmlInputCheckBox
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputCheckBox

        ' Builds the chkMark checkbox that shows the row's SendRequest flag.
        ctrl = New System.Web.UI.HtmlControls.HtmlInputCheckBox
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "checkbox")

        ctrl.ID = "chkMark"
        ' Disabled renders the disabled attribute. Browsers leave disabled inputs out of form
        ' submission, so the user sees the flag but cannot change or submit it through this box.
        ctrl.Disabled = True
        ' Without this handler, chkMark would always render unchecked, whatever the data says.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control171

        __BuildControl__control171 = ctrl
    End Function

    '''<summary>
    '''__DataBinding__control171 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control171(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputCheckBox

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputCheckBox)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' CType converts the late-bound SendRequest value to Boolean. True/False or the strings
        ' "True"/"False" convert directly, and numbers map 0 to False and anything else to True. A
        ' DBNull value cannot be converted, so the column must never be null for a bound row.
        target.Checked = CType(Container.DataItem("SendRequest"), Boolean)
    End Sub

    '''<summary>
    '''__BuildControl__control170 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control170() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds the tdItemMark cell, which holds only the chkMark checkbox, styled with the
        ' ClsStatus class.
        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.TemplateControl = Me
        ctrl.NoWrap = True
        ctrl.ID = "tdItemMark"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "ClsStatus")

        Dim __ctrl As System.Web.UI.IParserAccessor

        __ctrl = ctrl

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))

        Dim __ctrl103 As System.Web.UI.HtmlControls.HtmlInputCheckBox
        ' The checkbox's DataBinding handler was attached inside its builder, so adding it here is
        ' enough for it to bind with the row.
        __ctrl103 = __BuildControl__control171

        __ctrl.AddParsedSubObject(__ctrl103)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))
        __BuildControl__control170 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control173 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control173() As System.Web.UI.HtmlControls.HtmlInputCheckBox
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputCheckBox

        ' Builds the chkonetime checkbox that mirrors the row's OnceOnly flag; the ID and the
        ' column name do not match.
        ctrl = New System.Web.UI.HtmlControls.HtmlInputCheckBox
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "checkbox")

        ctrl.ID = "chkonetime"
        ' It is rendered disabled like chkMark, so it is display-only and is not part of the
        ' submitted form data.
        ctrl.Disabled = True
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control173

        __BuildControl__control173 = ctrl
    End Function

    '''<summary>
    '''__DataBinding__control173 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control173(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputCheckBox

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputCheckBox)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Same conversion rule as SendRequest: for example, 1 gives a checked box and 0 an
        ' unchecked one, while a null OnceOnly fails the cast.
        target.Checked = CType(Container.DataItem("OnceOnly"), Boolean)
    End Sub

    '''<summary>
    '''__BuildControl__control172 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control172() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds the tdItemOnceOnly cell around chkonetime; unlike the status cells, it sets no
        ' class attribute.
        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.TemplateControl = Me
        ctrl.NoWrap = True
        ctrl.ID = "tdItemOnceOnly"

        Dim __ctrl As System.Web.UI.IParserAccessor

        __ctrl = ctrl

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))

        Dim __ctrl104 As System.Web.UI.HtmlControls.HtmlInputCheckBox
        ' The checkbox is appended between two whitespace literals, so it is the cell's only
        ' control child.
        __ctrl104 = __BuildControl__control173

        __ctrl.AddParsedSubObject(__ctrl104)

        __ctrl.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))
        __BuildControl__control172 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control174 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control174() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds tdOneTime as an empty cell: no children, no nowrap and no binding, so it renders
        ' as a bare td carrying only its ID.
        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.TemplateControl = Me
        ctrl.ID = "tdOneTime"
        __BuildControl__control174 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control175 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control175() As System.Web.UI.WebControls.ImageButton
        Dim ctrl As System.Web.UI.WebControls.ImageButton

        ' Builds the per-row edit button. Its command settings let a click be handled by whoever
        ' listens to the Repeater's row commands.
        ctrl = New System.Web.UI.WebControls.ImageButton
        ctrl.TemplateControl = Me


        ' The skin is applied before the explicit CssClass, ImageUrl and ToolTip are set, so these
        ' values take precedence over the skin.
        ctrl.ApplyStyleSheetSkin(Me.Page)
        ctrl.ID = "imgEdit"
        ' The attribute name is written with a capital S; the value is stored and rendered as
        ' given, alongside whatever style the control itself renders.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "padding: 0px")
        ctrl.CssClass = "NewButton RowEdit ClsNotEditImg"
        ' The image path is relative to the page's folder, so moving the page to another directory
        ' changes which file it points at.
        ctrl.ImageUrl = "../Img/Edit.png"
        ctrl.ToolTip = "Edit Row"
        ' On click the button posts back and raises its Command event, which bubbles up through
        ' the RepeaterItem. The Repeater's ItemCommand then receives CommandName "EditRow"
        ' together with the CommandArgument set during binding.
        ctrl.CommandName = "EditRow"
        ' Binding sets both the row key and the visibility. Until the row is bound, the button has
        ' no CommandArgument and stays visible.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control175

        __BuildControl__control175 = ctrl
    End Function

    '''<summary>
    '''__DataBinding__control175 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control175(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.WebControls.ImageButton

        target = CType(sender, System.Web.UI.WebControls.ImageButton)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' ItemSlno becomes the CommandArgument, which is how an EditRow command tells which row
        ' was clicked. A null ItemSlno gives an empty argument.
        target.CommandArgument = Convert.ToString(Container.DataItem("ItemSlno"), System.Globalization.CultureInfo.CurrentCulture)
        ' The four row columns Billed, cancelled, DrugMarked and Saved are added late-bound, and
        ' the button stays visible only when their sum is 0. For example, with 0, 0, 0, 0 the sum
        ' is 0 and IIf returns True, so the button shows. With Billed = 1 the sum is 1 and the
        ' button is hidden. A hidden button is not rendered at all, so the row cannot raise
        ' EditRow.
        target.Visible = CBool(IIf((Container.DataItem("Billed") + Container.DataItem("cancelled") + Container.DataItem("DrugMarked") + Container.DataItem("Saved") <> 0), False, True))
    End Sub

End Class
End Namespace
