' Builds the repeater that lists previous prescriptions, plus four page-level hidden fields, by
' assembling the control tree in the order it renders. The repeater's header, item and footer
' templates are delegates to builder methods, and the repeater calls them when it creates its
' items. The item builder lays out one table row: a quantity cell full of child controls and
' hidden inputs, a time cell, a status cell and a selection checkbox cell. The hidden inputs, the
' time text and the checkbox's visibility come from DataBinding handlers, which run as each row
' binds and read one named column from that row's DataItem.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Globalization
Imports System.Math
Imports System.DateTime
Imports System.Text
Imports System.Web.HttpServerUtility
Imports System.Array
Imports CylazaFx40.Sysatro.CAS.Domain
Imports CylazaFx40.Sysatro.MTSConnect
Imports CylazaFx40.Sysatro.CAS.Core

Namespace ASP
Partial Class emr_ipprescriptions_aspx
    Inherits Global.EMR_IPPrescriptions


	''' <summary>
	''' Puts the row's IMC_STATUS column into the hidden input this handler is attached to, during
	''' the row's data binding. Along with the other hidden inputs in the quantity cell, it carries
	''' per-row values to the browser and back on postback.
	''' </summary>
	Public Sub __DataBinding__control453(ByVal sender As Object, ByVal e As System.EventArgs)

		' The repeater item is the naming and binding container whose DataItem holds the current
		' row's data.
		Dim Container As System.Web.UI.WebControls.RepeaterItem
		Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
		' BindingContainer must be a RepeaterItem, so this handler only works for a control placed
		' inside the repeater's item template; anywhere else the cast throws InvalidCastException.
		Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

		' DataItem is accessed late-bound by column name, so the name must match a column of the
		' data source bound to the repeater. Convert.ToString turns a DBNull value into an empty
		' string, and formats numbers and dates with the server's current culture.
		target.Value = System.Convert.ToString(Container.DataItem("IMC_STATUS"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Creates the hidden input hdnPrevStartDate for one repeater item and wires it to the handler
    ''' that fills it with the prescription start date.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control454() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' Inside a repeater item this ID is only unique within the item, so the rendered client ID
        ' gains the item's naming-container prefix, and every row has its own copy.
        __ctrl.ID = "hdnPrevStartDate"
        ' The handler is attached here and runs only when DataBind reaches this control. On a
        ' postback that rebuilds items without rebinding, the value comes from posted data or view
        ' state instead.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control454

        Return __ctrl
    End Function


	''' <summary>
	''' Copies IMD_PRESCSTARTDATE into the hidden field. A date value becomes text in the current
	''' culture's format, so any reader of this field has to parse it with the same culture.
	''' </summary>
	Public Sub __DataBinding__control454(ByVal sender As Object, ByVal e As System.EventArgs)

		Dim Container As System.Web.UI.WebControls.RepeaterItem
		Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
		Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

		target.Value = System.Convert.ToString(Container.DataItem("IMD_PRESCSTARTDATE"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Creates the hidden input hdnPrevEndDate, bound to the prescription end date column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control455() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdnPrevEndDate"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control455

        Return __ctrl
    End Function


	''' <summary>
	''' Copies IMD_PRESCENDDATE into the hidden field, using the same culture-dependent formatting
	''' as the start date.
	''' </summary>
	Public Sub __DataBinding__control455(ByVal sender As Object, ByVal e As System.EventArgs)

		Dim Container As System.Web.UI.WebControls.RepeaterItem
		Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
		Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

		target.Value = System.Convert.ToString(Container.DataItem("IMD_PRESCENDDATE"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Creates the hidden input hidRemoveReason, bound to the row's RemoveReason column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control456() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidRemoveReason"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control456

        Return __ctrl
    End Function


	''' <summary>
	''' Copies RemoveReason into the hidden field. A null reason in the data becomes an empty value.
	''' </summary>
	Public Sub __DataBinding__control456(ByVal sender As Object, ByVal e As System.EventArgs)

		Dim Container As System.Web.UI.WebControls.RepeaterItem
		Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
		Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

		target.Value = System.Convert.ToString(Container.DataItem("RemoveReason"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Creates the hidden input hidPrevVsnOrder, bound to the ItemSlno column despite its ID.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control457() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidPrevVsnOrder"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control457

        Return __ctrl
    End Function


	''' <summary>
	''' Copies ItemSlno into the hidden field hidPrevVsnOrder. The control ID and the column name
	''' differ, so code that looks up the field by ID gets the ItemSlno value.
	''' </summary>
	Public Sub __DataBinding__control457(ByVal sender As Object, ByVal e As System.EventArgs)

		Dim Container As System.Web.UI.WebControls.RepeaterItem
		Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
		Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

		target.Value = System.Convert.ToString(Container.DataItem("ItemSlno"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Creates the hidden input hidPrescMod, bound to the row's Mod column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control458() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidPrescMod"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control458

        Return __ctrl
    End Function


	''' <summary>
	''' Copies the Mod column into hidPrescMod as a string.
	''' </summary>
	Public Sub __DataBinding__control458(ByVal sender As Object, ByVal e As System.EventArgs)

		Dim Container As System.Web.UI.WebControls.RepeaterItem
		Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
		Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

		target.Value = System.Convert.ToString(Container.DataItem("Mod"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Creates the hidden input hidPrevPrecOpnKey, bound to the opn_key column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control459() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidPrevPrecOpnKey"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control459

        Return __ctrl
    End Function


	''' <summary>
	''' Copies opn_key into the hidden field. The column name is lower case here, unlike the
	''' upper-case columns above, and the lookup uses the name exactly as the data source supplies
	''' it.
	''' </summary>
	Public Sub __DataBinding__control459(ByVal sender As Object, ByVal e As System.EventArgs)

		Dim Container As System.Web.UI.WebControls.RepeaterItem
		Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
		Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

		target.Value = System.Convert.ToString(Container.DataItem("opn_key"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds the right-aligned, non-wrapping quantity cell tdprevqty with CSS class
    ''' clsContinuePresc. It holds a long run of child controls, then the seven hidden inputs for
    ''' IMC_STATUS, start date, end date, remove reason, ItemSlno, Mod and opn_key. The hidden
    ''' inputs render no visible output, so the cell shows only what the earlier children produce.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control415() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ' Setting TemplateControl ties the cell to this page, so it resolves against the page
        ' rather than the repeater item.
        __ctrl.TemplateControl = Me

        __ctrl.NoWrap = True
        __ctrl.Align = "right"
        __ctrl.ID = "tdprevqty"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsContinuePresc")

        ' Children are added through IParserAccessor in the same order as in the markup, and that
        ' order is the render order inside the cell.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.__BuildControl__control416())
        __parser.AddParsedSubObject(Me.__BuildControl__control417())
        ' Each literal holds only a line break and indentation. These keep the rendered HTML
        ' readable and have no effect on layout or binding.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control418())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control419())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control420())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control421())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control422())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control423())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control424())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control425())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control426())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control427())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control428())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control429())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control430())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control431())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control432())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control433())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control434())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control435())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control436())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control437())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control438())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control439())
        ' Two line breaks are joined into one literal, which reproduces a blank line in the markup
        ' between the last visible child and the next group.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                " & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control440())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control441())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control442())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control443())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control444())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control445())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control446())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control447())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control448())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control449())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control450())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control451())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control452())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        ' From here the hidden inputs for the row's status, dates, removal reason and keys are
        ' appended in sequence. Reordering them changes only their position in the HTML, but
        ' client code that walks sibling elements by position would see a different order.
        __parser.AddParsedSubObject(Me.__BuildControl__control453())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                 "))
        __parser.AddParsedSubObject(Me.__BuildControl__control454())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                 "))
        __parser.AddParsedSubObject(Me.__BuildControl__control455())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                   "))
        __parser.AddParsedSubObject(Me.__BuildControl__control456())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  "))
        __parser.AddParsedSubObject(Me.__BuildControl__control457())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                  "))
        __parser.AddParsedSubObject(Me.__BuildControl__control458())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))
        __parser.AddParsedSubObject(Me.__BuildControl__control459())
        ' The final literal closes the cell's content with whitespace before the cell's end tag is
        ' rendered.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                " & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the text shown in the time cell as a literal with two static strings and one bound
    ''' string. It renders as static 0, bound 0, then static 1, which here is a line break and
    ''' indent, the Time value, then another line break and indent.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control461() As System.Web.UI.DataBoundLiteralControl
        ' The arguments are the count of static strings (2) and of bound strings (1).
        ' SetDataBoundString must only use index 0, and SetStaticString only indexes 0 and 1.
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        __ctrl.SetStaticString(1, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        ' The literal has no server ID or input, so the Time text is set only when the row binds
        ' and rendered from then on.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control461

        Return __ctrl
    End Function


	''' <summary>
	''' Fills the literal's single bound slot with the row's Time column. A DBNull time renders as
	''' an empty cell between the two whitespace strings.
	''' </summary>
	Public Sub __DataBind__control461(ByVal sender As Object, ByVal e As System.EventArgs)

		Dim Container As System.Web.UI.WebControls.RepeaterItem
		Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
		Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

		target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("Time"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Builds the centered, non-wrapping time cell tdprevtime, which holds only the bound Time
    ''' literal.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control460() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.TemplateControl = Me

        __ctrl.NoWrap = True
        __ctrl.ID = "tdprevtime"
        __ctrl.Align = "center"

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.__BuildControl__control461())

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the hidden input hidPrevStatus in the status cell. It gets TemplateControl set, like
    ''' the cells, and is bound to the row's Status column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control462() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.TemplateControl = Me

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidPrevStatus"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control462

        Return __ctrl
    End Function


	''' <summary>
	''' Copies the Status column into hidPrevStatus. This is a different column from IMC_STATUS in
	''' the quantity cell and from INTMEDSTATUS, which drives the checkbox.
	''' </summary>
	Public Sub __DataBinding__control462(ByVal sender As Object, ByVal e As System.EventArgs)

		Dim Container As System.Web.UI.WebControls.RepeaterItem
		Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
		Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

		target.Value = System.Convert.ToString(Container.DataItem("Status"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Creates the label lblPrevStatus next to hidPrevStatus. It starts with empty text and has no
    ''' DataBinding handler, so it shows nothing unless its text is assigned after the item is
    ''' created.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control463() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label

        __ctrl.TemplateControl = Me

        ' Applies the page's stylesheet-theme skin first, so the ID and Text set on the next lines
        ' take precedence over anything the skin sets.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "lblPrevStatus"
        __ctrl.Text = ""

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the row's selection checkbox chkSelect with CSS class repeat. It is shown or hidden
    ''' per row by its DataBinding handler.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control464() As System.Web.UI.HtmlControls.HtmlInputCheckBox
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputCheckBox

        __ctrl.TemplateControl = Me

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "checkbox")
        __ctrl.ID = "chkSelect"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "repeat")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control464

        Return __ctrl
    End Function


	''' <summary>
	''' Decides whether the row's checkbox is rendered, based on INTMEDSTATUS.
	''' </summary>
	Public Sub __DataBinding__control464(ByVal sender As Object, ByVal e As System.EventArgs)

		Dim Container As System.Web.UI.WebControls.RepeaterItem
		Dim target As System.Web.UI.HtmlControls.HtmlInputCheckBox = CType(sender, System.Web.UI.HtmlControls.HtmlInputCheckBox)
		Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

		' IIf yields the string "false" or "true", and the late-bound assignment converts it to
		' the Boolean Visible. For example, INTMEDSTATUS "N" gives "false", so the checkbox is not
		' rendered at all and the browser never sees it. Any other value, including a DBNull that
		' ToString turns into "", leaves it visible. A null DataItem field (Nothing) would throw
		' on ToString.
		target.Visible = IIf(Container.DataItem("INTMEDSTATUS").ToString = "N", "false", "true")
    End Sub

    ''' <summary>
    ''' Item template: the repeater calls this once per item with the new RepeaterItem as __ctrl, so
    ''' every row gets fresh controls and fresh handler registrations. Controls are appended in
    ''' render order, and the status and checkbox cells are opened and closed by raw literal markup
    ''' around their server controls.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control401(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.__BuildControl__control402())
        __parser.AddParsedSubObject(Me.__BuildControl__control403())
        __parser.AddParsedSubObject(Me.__BuildControl__control405())
        __parser.AddParsedSubObject(Me.__BuildControl__control406())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))
        __parser.AddParsedSubObject(Me.__BuildControl__control408())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))
        __parser.AddParsedSubObject(Me.__BuildControl__control410())
        __parser.AddParsedSubObject(Me.__BuildControl__control412())
        __parser.AddParsedSubObject(Me.__BuildControl__control413())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))
        __parser.AddParsedSubObject(Me.__BuildControl__control415())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))
        ' The time cell follows the quantity cell. Moving either builder call changes the column
        ' order and must then match the header's columns.
        __parser.AddParsedSubObject(Me.__BuildControl__control460())
        ' This status cell is plain markup, not a server control, so it has no ID and can't be
        ' reached from server code. Only the hidden input and label inside it are server controls.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td nowrap align=""center"" class=" & _
            """ClsStatus"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control462())
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control463())
        ' Closes the status cell and opens the checkbox cell. The tag text "nowrap" is split
        ' across two concatenated strings but renders as one word.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </td>" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td nowra" & _
            "p >" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))
        __parser.AddParsedSubObject(Me.__BuildControl__control464())
        ' Closes the checkbox cell and ends the table row, so every item renders exactly one
        ' complete row.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </td>" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </tr>" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))
    End Sub

    ''' <summary>
    ''' Footer template: writes the closing table tag. This closing tag must stay balanced with the
    ''' table opened before the rows, or the rows render outside a valid table.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control465(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </table>" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))
    End Sub

    ''' <summary>
    ''' Creates the repeater rptPreviousPresc and assigns its three templates as delegates. The
    ''' templates run only when the repeater builds items, on DataBind or when it restores items on
    ''' postback, never here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlrptPreviousPresc() As System.Web.UI.WebControls.Repeater
        Dim __ctrl As New System.Web.UI.WebControls.Repeater
        ' The page field is assigned before any property is set, so page code that uses
        ' rptPreviousPresc works with this same instance.
        Me.rptPreviousPresc = __ctrl

        __ctrl.TemplateControl = Me
        __ctrl.HeaderTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control394)
        ' CompiledTemplateBuilder wraps the item builder so that each InstantiateIn call runs it
        ' against a new item container.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control401)
        __ctrl.FooterTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control465)
        __ctrl.ID = "rptPreviousPresc"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the page-level hidden field hidPrescriptionPrevMode with an initial value of "L". On
    ''' postback the posted value replaces this initial value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhidPrescriptionPrevMode() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden
        Me.hidPrescriptionPrevMode = __ctrl

        __ctrl.TemplateControl = Me

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidPrescriptionPrevMode"
        __ctrl.Value = "L"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the page-level hidden field hidRepeatIndex with an initial value of "0". Like the
    ''' other hidden inputs, it takes the posted value once the form is submitted.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhidRepeatIndex() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden
        Me.hidRepeatIndex = __ctrl

        __ctrl.TemplateControl = Me

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidRepeatIndex"
        __ctrl.Value = "0"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the page-level hidden field hidbtnClientId, which starts empty. It is not inside the
    ''' repeater, so its client ID has no item prefix.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhidbtnClientId() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden
        Me.hidbtnClientId = __ctrl

        __ctrl.TemplateControl = Me

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidbtnClientId"
        __ctrl.Value = ""

        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the page-level hidden field hdnpostOpMed, which starts empty and keeps whatever
    ''' value is posted back with the form.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdnpostOpMed() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden
        Me.hdnpostOpMed = __ctrl

        __ctrl.TemplateControl = Me

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdnpostOpMed"
        __ctrl.Value = ""

        Return __ctrl
    End Function


End Class
End Namespace
