' Builds the controls for one row of a repeater of previous prescriptions: literals and table
' cells that show the row's unit, frequency, route, remarks, period and total quantity, plus
' hidden inputs that carry the row's column values. Each builder function creates one control,
' sets its fixed markup or ID, and attaches a DataBinding handler. That handler runs later, when
' the repeater item is data-bound, and reads named columns from the item's DataItem. Builders must
' run before binding, and every handler needs the control's BindingContainer to be a RepeaterItem
' whose DataItem can be indexed by these column names. A missing column makes the late-bound
' lookup throw.
Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP

    Partial Public Class emr_ipprescriptions_aspx
        Inherits Global.EMR_IPPrescriptions

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control411() As DataBoundLiteralControl
            ' DataBoundLiteralControl(2, 1) holds two static strings and one bound string,
            ' rendered interleaved as static 0, bound 0, static 1, so the unit text sits between
            ' the two whitespace runs.
            Dim literal As New DataBoundLiteralControl(2, 1)
            literal.SetStaticString(0, vbCrLf & "                                                ")
            literal.SetStaticString(1, vbCrLf & "                                            ")
            ' The handler is only attached here, so the literal renders just whitespace until
            ' DataBind reaches it inside a repeater item.
            AddHandler literal.DataBinding, AddressOf Me.__DataBind__control411
            Return literal
        End Function

        Public Sub __DataBind__control411(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            ' The cast throws InvalidCastException if this literal's binding container is anything
            ' other than a RepeaterItem, so it can only be used inside a repeater item template.
            Dim Container As RepeaterItem = CType(literal.BindingContainer, RepeaterItem)
            ' Convert.ToString turns a DBNull UOM into an empty string. HtmlEncode is needed
            ' because the literal writes its strings to the page exactly as given.
            literal.SetDataBoundString(0, HttpUtility.HtmlEncode(Convert.ToString(Container.DataItem("UOM"), CultureInfo.CurrentCulture)))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control410() As HtmlTableCell
            ' tdprevUOM is a server cell rather than static markup, so it gets an ID inside each
            ' RepeaterItem. The unit literal built by control411 becomes its content through
            ' AddParsedSubObject.
            Dim cell As New HtmlTableCell("td")
            cell.TemplateControl = Me
            cell.ID = "tdprevUOM"
            Dim literal As DataBoundLiteralControl = Me.__BuildControl__control411()
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(literal)
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control412() As DataBoundLiteralControl
            ' Five static and four bound strings alternate to form three cells. The first cell has
            ' the frequency as both its title attribute and its text, and the next two hold route
            ' and remarks. These cells are plain markup inside the literal, not server controls,
            ' so they have no IDs and can't be looked up per row.
            Dim literal As New DataBoundLiteralControl(5, 4)
            literal.TemplateControl = Me
            ' The handler HTML-encodes the value placed after this string, which turns a double
            ' quote into an entity, so a frequency containing a quote cannot close the title
            ' attribute early.
            literal.SetStaticString(0, vbCrLf & "                                            <td title=""")
            literal.SetStaticString(1, """>" & vbCrLf & "                                            ")
            literal.SetStaticString(2, vbCrLf & "                                            </td>" & vbCrLf & "                                            <td >" & vbCrLf & "                                                ")
            literal.SetStaticString(3, vbCrLf & "                                            </td>" & vbCrLf & "                                            <td >" & vbCrLf & "                                                ")
            literal.SetStaticString(4, vbCrLf & "                                            </td>" & vbCrLf & "                                            ")
            AddHandler literal.DataBinding, AddressOf Me.__DataBind__control412
            Return literal
        End Function

        Public Sub __DataBind__control412(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As RepeaterItem = CType(literal.BindingContainer, RepeaterItem)
            ' IIf evaluates both arguments before choosing, so the Multidosage and Frequency
            ' columns must both exist even when Frequency has a value. When Frequency is DBNull
            ' the Multidosage text is used instead; for example, Frequency DBNull and Multidosage
            ' "1-0-1" give "1-0-1" as the tooltip.
            literal.SetDataBoundString(0, HttpUtility.HtmlEncode(Convert.ToString(IIf(IsDBNull(Container.DataItem("Frequency")), Container.DataItem("Multidosage").ToString(), Container.DataItem("Frequency").ToString()), CultureInfo.CurrentCulture)))
            ' This is the same expression as index 0, used as the visible cell text, so the two
            ' must be changed together to keep the tooltip and the text in step.
            literal.SetDataBoundString(1, HttpUtility.HtmlEncode(Convert.ToString(IIf(IsDBNull(Container.DataItem("Frequency")), Container.DataItem("Multidosage").ToString(), Container.DataItem("Frequency").ToString()), CultureInfo.CurrentCulture)))
            ' Indexes 2 and 3 fill the route and remarks cells that follow the frequency cell in
            ' the static markup.
            literal.SetDataBoundString(2, HttpUtility.HtmlEncode(Convert.ToString(Container.DataItem("Route"), CultureInfo.CurrentCulture)))
            literal.SetDataBoundString(3, HttpUtility.HtmlEncode(Convert.ToString(Container.DataItem("Remarks"), CultureInfo.CurrentCulture)))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control414() As DataBoundLiteralControl
            ' Three static and two bound strings render as whitespace, Period, whitespace,
            ' PeriodTypeDesc, whitespace. The browser collapses the line break between the values
            ' to one space, so Period 5 with PeriodTypeDesc "Days" shows as "5 Days".
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.SetStaticString(0, vbCrLf & "                                                ")
            literal.SetStaticString(1, vbCrLf & "                                                ")
            literal.SetStaticString(2, vbCrLf & "                                            ")
            AddHandler literal.DataBinding, AddressOf Me.__DataBind__control414
            Return literal
        End Function

        Public Sub __DataBind__control414(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As RepeaterItem = CType(literal.BindingContainer, RepeaterItem)
            literal.SetDataBoundString(0, HttpUtility.HtmlEncode(Convert.ToString(Container.DataItem("Period"), CultureInfo.CurrentCulture)))
            literal.SetDataBoundString(1, HttpUtility.HtmlEncode(Convert.ToString(Container.DataItem("PeriodTypeDesc"), CultureInfo.CurrentCulture)))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control413() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            cell.TemplateControl = Me
            ' NoWrap keeps the period number and its description on one line. The clsContinuePresc
            ' class is written as a raw attribute through IAttributeAccessor.
            cell.NoWrap = True
            cell.ID = "tdprevPeriod"
            CType(cell, IAttributeAccessor).SetAttribute("class", "clsContinuePresc")
            Dim literal As DataBoundLiteralControl = Me.__BuildControl__control414()
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(literal)
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control416() As DataBoundLiteralControl
            ' Unlike the unit and period literals, no builder in this class wraps the
            ' total-quantity literal in a server cell. It returns the literal bare.
            Dim literal As New DataBoundLiteralControl(2, 1)
            literal.SetStaticString(0, vbCrLf & "                                                ")
            literal.SetStaticString(1, vbCrLf & "                                                ")
            AddHandler literal.DataBinding, AddressOf Me.__DataBind__control416
            Return literal
        End Function

        Public Sub __DataBind__control416(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim Container As RepeaterItem = CType(literal.BindingContainer, RepeaterItem)
            ' Total_Qty is formatted with the current culture, so a decimal quantity such as 2.5
            ' renders as "2,5" under a culture that uses a comma separator.
            literal.SetDataBoundString(0, HttpUtility.HtmlEncode(Convert.ToString(Container.DataItem("Total_Qty"), CultureInfo.CurrentCulture)))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control417() As HtmlInputHidden
            ' Each hidden input has an empty Value until its DataBinding handler copies a column
            ' from the row. Its ID is unique only within its RepeaterItem.
            Dim hidden As New HtmlInputHidden()
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidGenericName"
            AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control417
            Return hidden
        End Function

        Public Sub __DataBinding__control417(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim Container As RepeaterItem = CType(hidden.BindingContainer, RepeaterItem)
            ' Unlike the visible literals, the value is assigned without HtmlEncode. A DBNull
            ' GenericName becomes an empty string.
            hidden.Value = Convert.ToString(Container.DataItem("GenericName"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control418() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            ' A field with this ID also sits in each row of rptItemSelection. The RepeaterItem naming
            ' containers keep the copies from clashing.
            hidden.ID = "hidMedicineName"
            AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control418
            Return hidden
        End Function

        Public Sub __DataBinding__control418(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim Container As RepeaterItem = CType(hidden.BindingContainer, RepeaterItem)
            hidden.Value = Convert.ToString(Container.DataItem("MedicineName"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control419() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidStrength"
            AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control419
            Return hidden
        End Function

        Public Sub __DataBinding__control419(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim Container As RepeaterItem = CType(hidden.BindingContainer, RepeaterItem)
            hidden.Value = Convert.ToString(Container.DataItem("Strength"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control420() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidDosage"
            AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control420
            Return hidden
        End Function

        Public Sub __DataBinding__control420(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim Container As RepeaterItem = CType(hidden.BindingContainer, RepeaterItem)
            ' A DBNull dosage gives an empty string. Otherwise Val reads only the leading number,
            ' so "2.5 tab" becomes 2.5 and text with no leading digits becomes 0. IIf still runs
            ' Val on the null case, where Val("") yields 0, but that result is discarded. The
            ' Double is then formatted with the current culture, so 2.5 can become "2,5" even
            ' though Val accepts only a period as its decimal separator.
            hidden.Value = Convert.ToString(IIf(IsDBNull(Container.DataItem("Dosage")), "", Val(Container.DataItem("Dosage").ToString())), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control421() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidUOM"
            AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control421
            Return hidden
        End Function

        Public Sub __DataBinding__control421(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim Container As RepeaterItem = CType(hidden.BindingContainer, RepeaterItem)
            ' This holds the same UOM text that tdprevUOM displays, while hidUOMCode below takes
            ' the separate UOMCODE column.
            hidden.Value = Convert.ToString(Container.DataItem("UOM"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control422() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidUOMCode"
            AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control422
            Return hidden
        End Function

        Public Sub __DataBinding__control422(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim Container As RepeaterItem = CType(hidden.BindingContainer, RepeaterItem)
            hidden.Value = Convert.ToString(Container.DataItem("UOMCODE"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control423() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidFrequency"
            AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control423
            Return hidden
        End Function

        Public Sub __DataBinding__control423(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim Container As RepeaterItem = CType(hidden.BindingContainer, RepeaterItem)
            ' This uses the same Frequency-or-Multidosage fallback as the visible frequency cell,
            ' so the hidden value matches the displayed text. Both columns must be present for the
            ' same IIf reason.
            hidden.Value = Convert.ToString(IIf(IsDBNull(Container.DataItem("Frequency")), Container.DataItem("Multidosage").ToString(), Container.DataItem("Frequency").ToString()), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control424() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            ' A field in each row of rptItemSelection also uses this ID, and the per-row naming
            ' containers keep them apart.
            hidden.ID = "hdnMultipleFreq"
            AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control424
            Return hidden
        End Function

        Public Sub __DataBinding__control424(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim Container As RepeaterItem = CType(hidden.BindingContainer, RepeaterItem)
            ' MultipleFreq is copied directly, with no fallback, so a DBNull here leaves the field
            ' empty.
            hidden.Value = Convert.ToString(Container.DataItem("MultipleFreq"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control425() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidCatagory"
            AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control425
            Return hidden
        End Function

        Public Sub __DataBinding__control425(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim Container As RepeaterItem = CType(hidden.BindingContainer, RepeaterItem)
            ' The column name must match the data source exactly as spelled here, or the DataItem
            ' lookup throws during binding.
            hidden.Value = Convert.ToString(Container.DataItem("Catagory"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control426() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidRoute"
            AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control426
            Return hidden
        End Function

        Public Sub __DataBinding__control426(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim Container As RepeaterItem = CType(hidden.BindingContainer, RepeaterItem)
            ' This repeats the route shown in the second literal cell, but as the raw unencoded
            ' string.
            hidden.Value = Convert.ToString(Container.DataItem("Route"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control427() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidRemarks"
            AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control427
            Return hidden
        End Function

        Public Sub __DataBinding__control427(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim Container As RepeaterItem = CType(hidden.BindingContainer, RepeaterItem)
            ' This repeats the remarks shown in the third literal cell, unencoded.
            hidden.Value = Convert.ToString(Container.DataItem("Remarks"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control428() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidRMCode"
            AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control428
            Return hidden
        End Function

        Public Sub __DataBinding__control428(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim Container As RepeaterItem = CType(hidden.BindingContainer, RepeaterItem)
            hidden.Value = Convert.ToString(Container.DataItem("RMCode"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control429() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidPeriod"
            AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control429
            Return hidden
        End Function

        Public Sub __DataBinding__control429(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim Container As RepeaterItem = CType(hidden.BindingContainer, RepeaterItem)
            ' Period is stored as its plain string form. The visible period cell shows the same
            ' value next to PeriodTypeDesc.
            hidden.Value = Convert.ToString(Container.DataItem("Period"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control430() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidPeriodType"
            AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control430
            Return hidden
        End Function

        Public Sub __DataBinding__control430(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim Container As RepeaterItem = CType(hidden.BindingContainer, RepeaterItem)
            ' The hidden field keeps the PeriodType column, whereas the visible period cell shows
            ' PeriodTypeDesc. They are separate columns, and nothing here checks that they agree.
            hidden.Value = Convert.ToString(Container.DataItem("PeriodType"), CultureInfo.CurrentCulture)
        End Sub

    End Class

End Namespace
