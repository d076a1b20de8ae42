' Builds the controls for one row of a Repeater of prescription items: a favourite toggle, an
' insurance-scheme icon, the medicine name label, and table cells for strength, dosage, unit of
' measure, multiple frequency and frequency. Each builder function creates a control, sets its
' fixed markup and attributes, and attaches a DataBinding handler. Cell builders call their child
' builders and add the results in render order through IParserAccessor. When the row is bound,
' each handler casts its BindingContainer to the RepeaterItem and reads named columns from
' DataItem to fill text, attributes and enabled or visible state.
Imports System
Imports System.Web
Imports System.Web.Security
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.WebControls.WebControl
Imports System.Web.UI.HtmlControls
Imports System.Security.Cryptography


Namespace ASP
Partial Public Class emr_ipprescriptions_aspx
    Inherits EMR_IPPrescriptions

    ''' <summary>
    ''' Creates the favourite toggle ImageButton. The skin is applied before the style, command name
    ''' and ID are set, so those explicit values override anything from the page's stylesheet theme.
    ''' The AddRemoveFavourite command name is what a click bubbles up to the Repeater's item
    ''' command handling. The per-row values are filled in later by __DataBinding__control31.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control31() As System.Web.UI.WebControls.ImageButton

        Dim __ctrl As System.Web.UI.WebControls.ImageButton

        __ctrl = New System.Web.UI.WebControls.ImageButton

        ' Setting TemplateControl to this page gives the button the page's template directory, and
        ' the relative ImageUrl set during binding is resolved against it.
        __ctrl.TemplateControl = Me

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "float: right; cursor: pointer; border: 0;padding:0px;")

        __ctrl.CommandName = "AddRemoveFavourite"

        __ctrl.ID = "ImgFavourites"

        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control31

        Return __ctrl

    End Function

    ''' <summary>
    ''' Runs for each row when the Repeater binds. The cast to RepeaterItem throws
    ''' InvalidCastException if this button is ever created outside a Repeater item template.
    ''' </summary>
    Public Sub __DataBinding__control31(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.WebControls.ImageButton

        __ctrl = CType(sender, System.Web.UI.WebControls.ImageButton)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' Writes the item code and favourite flag as data- attributes, so both values are present
        ' in the rendered markup for the browser.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("data-itemcode", Convert.ToString(Container.DataItem("ItemCode"), System.Globalization.CultureInfo.CurrentCulture))

        ' A Favourite value of "Y" gives data-fav "1", and any other value gives "0". The same
        ' test picks the image and tooltip below, so all three agree for a row.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("data-fav", Convert.ToString(IIf(Container.DataItem("Favourite") = "Y", "1", "0"), System.Globalization.CultureInfo.CurrentCulture))

        __ctrl.ImageUrl = Convert.ToString(IIf(Container.DataItem("Favourite") = "Y", "../Img/AddFavorite.png", "../Img/NotInFavorite.png"), System.Globalization.CultureInfo.CurrentCulture)

        __ctrl.ToolTip = Convert.ToString(IIf(Container.DataItem("Favourite") = "Y", "Click to Remove from favourites", "Click to Add to favourites"), System.Globalization.CultureInfo.CurrentCulture)

        ' Packs both values into one command argument. For example, ItemCode "A100" with Favourite
        ' "N" gives "A100;N", so a click carries the item and its current state together.
        __ctrl.CommandArgument = Convert.ToString(Container.DataItem("ItemCode") + ";" + Container.DataItem("Favourite"), System.Globalization.CultureInfo.CurrentCulture)

        ' IIf yields the string "false" or "true", which is converted to Boolean on assignment. An
        ' ExternalMedicine value of "Y" hides the button, and any other value shows it.
        __ctrl.Visible = IIf(Container.DataItem("ExternalMedicine") = "Y", "false", "true")

    End Sub

    ''' <summary>
    ''' Builds the scheme icon as literal markup with three fixed pieces and two bound slots.
    ''' Rendering interleaves them as piece 0, slot 0, piece 1, slot 1, piece 2, so slot 0 lands
    ''' inside src and slot 1 inside title.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control32() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, " " & ControlChars.NewLine & "                                                     <img alt="""" id=""imgScheme"" src='")

        __ctrl.SetStaticString(1, "'" & ControlChars.NewLine & "                                                                    title=""")

        __ctrl.SetStaticString(2, """" & ControlChars.NewLine & "                                                                    style=""float: right; margin-right: 1px;"" />" & ControlChars.NewLine & "                                             ")

        AddHandler __ctrl.DataBinding, AddressOf __DataBind__control32

        Return __ctrl

    End Function

    Public Sub __DataBind__control32(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' Scheme "Y" gives src ../Img/Umbrella.png with the title "Under Insurance". Any other
        ' value gives the placeholder image and an empty title, so every row keeps the same
        ' layout.
        __ctrl.SetDataBoundString(0, Convert.ToString(IIf(Container.DataItem("Scheme") = "Y", "../Img/Umbrella.png", "../Img/NoImage16.png"), System.Globalization.CultureInfo.CurrentCulture))

        __ctrl.SetDataBoundString(1, Convert.ToString(IIf(Container.DataItem("Scheme") = "Y", "Under Insurance", ""), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    ''' <summary>
    ''' Two fixed single spaces surround one bound slot, so the medicine name renders with a space
    ''' on each side.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control34() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.SetStaticString(0, " ")

        __ctrl.SetStaticString(1, " ")

        AddHandler __ctrl.DataBinding, AddressOf __DataBind__control34

        Return __ctrl

    End Function

    Public Sub __DataBind__control34(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' Convert.ToString turns a DBNull name into an empty string, which leaves only the two
        ' spaces.
        __ctrl.SetDataBoundString(0, Convert.ToString(Container.DataItem("MedicineName"), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    ''' <summary>
    ''' The end-today icon has a fixed source and title and no DataBinding handler. It therefore
    ''' appears in every label built by __BuildControl__control33, whatever the row data holds.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control35() As System.Web.UI.HtmlControls.HtmlImage

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlImage

        __ctrl = New System.Web.UI.HtmlControls.HtmlImage

        __ctrl.ID = "imgendToday"

        __ctrl.Src = "../img/MedEndToday.png"

        __ctrl.Alt = ""

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: right; margin-right: 1px;")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Schedule end today")

        Return __ctrl

    End Function

    ''' <summary>
    ''' Creates the lblMedicine label element and adds the name literal before the end-today icon.
    ''' The order of the AddParsedSubObject calls is the render order, so swapping them would put
    ''' the icon ahead of the name.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control33() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")

        __parser = __ctrl

        __ctrl.TemplateControl = Me

        __ctrl.ID = "lblMedicine"

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl

        __ctrl1 = __BuildControl__control34()

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlImage

        __ctrl2 = __BuildControl__control35()

        __parser.AddParsedSubObject(__ctrl2)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Read-only view of the strength, wrapping one bound slot in a ClsNotEdit label element.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control37() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.SetStaticString(0, ControlChars.NewLine & "                                            <label class=""ClsNotEdit"" >")

        __ctrl.SetStaticString(1, "</label>" & ControlChars.NewLine & "                                               ")

        AddHandler __ctrl.DataBinding, AddressOf __DataBind__control37

        Return __ctrl

    End Function

    Public Sub __DataBind__control37(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        __ctrl.SetDataBoundString(0, Convert.ToString(Container.DataItem("Strength"), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    ''' <summary>
    ''' Editable strength input. Its fixed ID repeats in every row without clashing, because each
    ''' RepeaterItem is a naming container and gives the input a distinct client ID.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control38() As System.Web.UI.HtmlControls.HtmlInputText

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")

        __ctrl.ID = "txtItemStrength"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "ClsEdit")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:90%;")

        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control38

        Return __ctrl

    End Function

    Public Sub __DataBinding__control38(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = CType(sender, System.Web.UI.HtmlControls.HtmlInputText)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        __ctrl.Value = Convert.ToString(Container.DataItem("Strength"), System.Globalization.CultureInfo.CurrentCulture)

        ' Or evaluates both comparisons. The input is disabled when either Billed or DrugMarked is
        ' nonzero: Billed 0 with DrugMarked 1 gives Disabled True, and only 0 with 0 leaves it
        ' editable. The dosage and UOM inputs use the same rule.
        __ctrl.Disabled = IIf(Container.DataItem("Billed") <> 0 Or Container.DataItem("DrugMarked") <> 0, True, False)

    End Sub

    ''' <summary>
    ''' Strength cell, made of the label, then the input, then trailing whitespace. Both show the
    ''' Strength column, so the read-only and editable views start out identical, and NoWrap keeps
    ''' them on one line.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control36() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __parser = __ctrl

        __ctrl.TemplateControl = Me

        __ctrl.NoWrap = True

        __ctrl.ID = "tdItemStrength"

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl

        __ctrl1 = __BuildControl__control37()

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputText

        __ctrl2 = __BuildControl__control38()

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & ControlChars.NewLine & "                                            "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Same read-only label pattern as the strength cell, bound to the Dosage column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control40() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.SetStaticString(0, ControlChars.NewLine & "                                            <label class=""ClsNotEdit"" >")

        __ctrl.SetStaticString(1, "</label>" & ControlChars.NewLine & "                                                ")

        AddHandler __ctrl.DataBinding, AddressOf __DataBind__control40

        Return __ctrl

    End Function

    Public Sub __DataBind__control40(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        __ctrl.SetDataBoundString(0, Convert.ToString(Container.DataItem("Dosage"), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    ''' <summary>
    ''' Dosage input, centred to match the text-align of its cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control41() As System.Web.UI.HtmlControls.HtmlInputText

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "ClsEdit")

        __ctrl.ID = "txtItemDosage"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:88%;text-align:center;")

        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control41

        Return __ctrl

    End Function

    Public Sub __DataBinding__control41(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = CType(sender, System.Web.UI.HtmlControls.HtmlInputText)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        __ctrl.Value = Convert.ToString(Container.DataItem("Dosage"), System.Globalization.CultureInfo.CurrentCulture)

        __ctrl.Disabled = IIf(Container.DataItem("Billed") <> 0 Or Container.DataItem("DrugMarked") <> 0, True, False)

    End Sub

    ''' <summary>
    ''' Dosage cell with the label before the input. The cell's inline style centres both of them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control39() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __parser = __ctrl

        __ctrl.TemplateControl = Me

        __ctrl.NoWrap = True

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align: center;")

        __ctrl.ID = "tdItemDosage"

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl

        __ctrl1 = __BuildControl__control40()

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputText

        __ctrl2 = __BuildControl__control41()

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.NewLine & "                                            "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Read-only unit-of-measure label; its handler maps a DBNull UOM to an empty string.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control43() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.SetStaticString(0, ControlChars.NewLine & "                                            <label class=""ClsNotEdit"" >")

        __ctrl.SetStaticString(1, "</label>" & ControlChars.NewLine & "                                                ")

        AddHandler __ctrl.DataBinding, AddressOf __DataBind__control43

        Return __ctrl

    End Function

    Public Sub __DataBind__control43(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' IIf evaluates both arms, so ToString also runs on a DBNull UOM. DBNull.ToString returns
        ' an empty string, so a null unit renders as "" either way.
        __ctrl.SetDataBoundString(0, Convert.ToString(IIf(IsDBNull(Container.DataItem("UOM")) = True, "", Container.DataItem("UOM").ToString()), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control44() As System.Web.UI.HtmlControls.HtmlInputText

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "ClsEdit")

        __ctrl.ID = "txtItemUOM"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:88%;")

        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control44

        Return __ctrl

    End Function

    Public Sub __DataBinding__control44(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = CType(sender, System.Web.UI.HtmlControls.HtmlInputText)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' Uses the same null handling as the label, so the input and the label show the same unit
        ' text.
        __ctrl.Value = Convert.ToString(IIf(IsDBNull(Container.DataItem("UOM")) = True, "", Container.DataItem("UOM").ToString()), System.Globalization.CultureInfo.CurrentCulture)

        __ctrl.Disabled = IIf(Container.DataItem("Billed") <> 0 Or Container.DataItem("DrugMarked") <> 0, True, False)

    End Sub

    ''' <summary>
    ''' UOM cell, built in the same label-then-input order as the strength and dosage cells.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control42() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __parser = __ctrl

        __ctrl.TemplateControl = Me

        __ctrl.NoWrap = True

        __ctrl.ID = "tdItemUOM"

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl

        __ctrl1 = __BuildControl__control43()

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputText

        __ctrl2 = __BuildControl__control44()

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.NewLine & "                                            "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Display-only checkbox. Enabled is set to False at creation and is not changed by its binding
    ''' handler, so the user cannot toggle it. The skin is applied before the ID and Enabled are
    ''' set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control46() As System.Web.UI.WebControls.CheckBox

        Dim __ctrl As System.Web.UI.WebControls.CheckBox

        __ctrl = New System.Web.UI.WebControls.CheckBox

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "chkMultileFreq"

        __ctrl.Enabled = False

        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control46

        Return __ctrl

    End Function

    Public Sub __DataBinding__control46(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.WebControls.CheckBox

        __ctrl = CType(sender, System.Web.UI.WebControls.CheckBox)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' MultipleFreq is converted to Boolean by late binding, so True or a nonzero number checks
        ' the box.
        __ctrl.Checked = Container.DataItem("MultipleFreq")

    End Sub

    ''' <summary>
    ''' Centred cell holding only the multiple-frequency checkbox, with whitespace literals on
    ''' either side of it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control45() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __parser = __ctrl

        __ctrl.TemplateControl = Me

        __ctrl.NoWrap = True

        __ctrl.Align = "center"

        __ctrl.ID = "tdMultipleFreq"

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.NewLine & "                                                "))

        Dim __ctrl1 As System.Web.UI.WebControls.CheckBox

        __ctrl1 = __BuildControl__control46()

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(ControlChars.NewLine & "                                            "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Emits an opening td whose title is bound, followed by a ClsNotEdit label. Both slots receive
    ''' the same frequency text, so the cell's tooltip repeats what the label shows.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control47() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, ControlChars.NewLine & "                                            <td title=""")

        __ctrl.SetStaticString(1, """>" & ControlChars.NewLine & "                                            <label class=""ClsNotEdit"" >")

        __ctrl.SetStaticString(2, "</label>" & ControlChars.NewLine & "                                               ")

        AddHandler __ctrl.DataBinding, AddressOf __DataBind__control47

        Return __ctrl

    End Function

    Public Sub __DataBind__control47(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' Frequency is used when present, and Multidosage is used when Frequency is DBNull. For
        ' example, a DBNull Frequency with Multidosage "1-0-1" gives "1-0-1". Because IIf
        ' evaluates both arms, both columns are read on every row, whichever one is shown.
        __ctrl.SetDataBoundString(0, Convert.ToString(IIf(IsDBNull(Container.DataItem("Frequency")) = True, Container.DataItem("Multidosage").ToString(), Container.DataItem("Frequency").ToString()), System.Globalization.CultureInfo.CurrentCulture))

        ' Repeats the slot 0 expression, so the title and the label text always match.
        __ctrl.SetDataBoundString(1, Convert.ToString(IIf(IsDBNull(Container.DataItem("Frequency")) = True, Container.DataItem("Multidosage").ToString(), Container.DataItem("Frequency").ToString()), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

End Class
End Namespace
