Option Explicit On


Namespace ASP
Partial Public Class emr_ipprescriptions_aspx
    Inherits Global.EMR_IPPrescriptions

    '''<summary>
    '''hidBilled control. 
    '''<para>
    '''The "<see cref="M:ASP.emr_ipprescriptions_aspx.__DataBinding__control137" />" method is the DataBinding event handler for this control.
    '''</para>
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control137(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = Convert.ToString(container.DataItem("Billed"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds one hidcancelled hidden input for a Repeater row and returns it, so each row gets its
    ''' own instance and its own DataBinding hookup. The debugger attribute makes the debugger step
    ''' over this method rather than into it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control138() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        ' Writing type="hidden" through IAttributeAccessor puts it into the control's attribute
        ' collection, so the rendered tag carries the attribute explicitly alongside the value.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' Every row uses the same ID. The RepeaterItem is a naming container, so rendered client
        ' IDs and form field names still differ per row. Server code must look the field up per
        ' item, e.g. item.FindControl("hidcancelled"), not on the page.
        ctrl.ID = "hidcancelled"
        ' The value is filled only when DataBind reaches this row. On a postback with no rebind,
        ' the field instead takes whatever text came back in the posted form.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control138
        Return ctrl
    End Function

    '''<summary>
    '''hidcancelled control. 
    '''<para>
    '''The "<see cref="M:ASP.emr_ipprescriptions_aspx.__DataBinding__control138" />" method is the DataBinding event handler for this control.
    '''</para>
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control138(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Runs once for each Repeater row as that row is data-bound. The sender is the field
        ' created for that row, so the value read below always comes from the same row's data
        ' item.
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        ' BindingContainer of a control inside an item template is that row's RepeaterItem. The
        ' CType throws InvalidCastException if this field is ever placed where its binding
        ' container is some other control.
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' DataItem is typed Object, so ("Cancelled") is resolved at run time against the row
        ' object, for example a DataRowView indexed by column name. A missing column fails here
        ' during binding. If the column holds a Boolean True, Convert.ToString yields "True", so
        ' any code reading it back must compare against that text, not 1.
        target.Value = Convert.ToString(container.DataItem("Cancelled"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the hidSaved hidden input for one Repeater row, giving it the same hidden type and
    ''' per-row handler hookup as the neighbouring fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control139() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' Any server lookup of this field by ID must be done on the RepeaterItem, since the ID
        ' repeats in every row.
        ctrl.ID = "hidSaved"
        ' Binds through __DataBinding__control139, which copies the row's Saved column into the
        ' field's value.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control139
        Return ctrl
    End Function

    '''<summary>
    '''hidSaved control. 
    '''<para>
    '''The "<see cref="M:ASP.emr_ipprescriptions_aspx.__DataBinding__control139" />" method is the DataBinding event handler for this control.
    '''</para>
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control139(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Per-row DataBinding handler for hidSaved. It follows the same cast-then-read pattern as
        ' the other handlers, so it depends on the field sitting inside a Repeater item.
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Convert.ToString returns an empty string for both Nothing and DBNull. A row whose Saved
        ' column is null therefore renders value="" instead of raising an error.
        target.Value = Convert.ToString(container.DataItem("Saved"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the hidRemoved hidden input for one row. A new instance per call keeps each row's
    ''' removed flag separate from every other row's.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control140() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidRemoved"
        ' Ties this row's field to __DataBinding__control140, which fills it from the Removed
        ' column.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control140
        Return ctrl
    End Function

    '''<summary>
    '''hidRemoved control. 
    '''<para>
    '''The "<see cref="M:ASP.emr_ipprescriptions_aspx.__DataBinding__control140" />" method is the DataBinding event handler for this control.
    '''</para>
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control140(ByVal sender As Object, ByVal e As System.EventArgs)
        ' DataBinding handler for hidRemoved. It reads only the Removed column of the row this
        ' field belongs to.
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The text is formatted with the server's current culture. Boolean and integer values come
        ' out the same in any culture, while a decimal such as 1.5 becomes "1,5" under a
        ' comma-decimal culture.
        target.Value = Convert.ToString(container.DataItem("Removed"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the hidItemSlno hidden input for one row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control141() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' This ID is separate from hidSlno and hidSerialNo, which are built further down, so each
        ' can be found on its own per row.
        ctrl.ID = "hidItemSlno"
        ' Hooks __DataBinding__control141, which fills the field from the row's ItemSlno column.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control141
        Return ctrl
    End Function

    '''<summary>
    '''hidItemSlno control. 
    '''<para>
    '''The "<see cref="M:ASP.emr_ipprescriptions_aspx.__DataBinding__control141" />" method is the DataBinding event handler for this control.
    '''</para>
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control141(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Per-row handler that copies the ItemSlno column into hidItemSlno.
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' An integer ItemSlno such as 1234 converts with the general format, giving "1234" with no
        ' group separator, so the text parses straight back as an integer. A null column gives "".
        target.Value = Convert.ToString(container.DataItem("ItemSlno"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the hidSerialNo hidden input for one row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control142() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidSerialNo"
        ' Hooks __DataBinding__control142, which reads the SerialNo column, not ItemSlno.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control142
        Return ctrl
    End Function

    '''<summary>
    '''hidSerialNo control. 
    '''<para>
    '''The "<see cref="M:ASP.emr_ipprescriptions_aspx.__DataBinding__control142" />" method is the DataBinding event handler for this control.
    '''</para>
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control142(ByVal sender As Object, ByVal e As System.EventArgs)
        ' DataBinding handler for hidSerialNo. Its container cast and late-bound column lookup
        ' behave as in the other handlers.
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' SerialNo must exist under exactly this name in each bound row object, or the late-bound
        ' lookup raises an error while the Repeater is binding.
        target.Value = Convert.ToString(container.DataItem("SerialNo"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the hidSlno hidden input for one row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control143() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidSlno"
        ' Hooks __DataBinding__control143, whose body reads ItemSlno rather than a column named
        ' Slno.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control143
        Return ctrl
    End Function

    '''<summary>
    '''hidSlno control. 
    '''<para>
    '''The "<see cref="M:ASP.emr_ipprescriptions_aspx.__DataBinding__control143" />" method is the DataBinding event handler for this control.
    '''</para>
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control143(ByVal sender As Object, ByVal e As System.EventArgs)
        ' DataBinding handler for hidSlno.
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' This reads the same ItemSlno column as the hidItemSlno handler. For any one row, hidSlno
        ' and hidItemSlno therefore carry identical text, e.g. both "1234".
        target.Value = Convert.ToString(container.DataItem("ItemSlno"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the hidExternalMedicine hidden input for one row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control144() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidExternalMedicine"
        ' Hooks __DataBinding__control144, which fills the field from the ExternalMedicine column.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control144
        Return ctrl
    End Function

    '''<summary>
    '''hidExternalMedicine control. 
    '''<para>
    '''The "<see cref="M:ASP.emr_ipprescriptions_aspx.__DataBinding__control144" />" method is the DataBinding event handler for this control.
    '''</para>
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control144(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Per-row handler for hidExternalMedicine.
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' If ExternalMedicine holds a Boolean, the field gets "True" or "False". If it holds a
        ' number or text, that is copied as its culture-formatted string, and a null value gives
        ' "".
        target.Value = Convert.ToString(container.DataItem("ExternalMedicine"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the hidTime hidden input for one row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control145() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidTime"
        ' Hooks __DataBinding__control145, which reads the Time column.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control145
        Return ctrl
    End Function

    '''<summary>
    '''hidTime control. 
    '''<para>
    '''The "<see cref="M:ASP.emr_ipprescriptions_aspx.__DataBinding__control145" />" method is the DataBinding event handler for this control.
    '''</para>
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control145(ByVal sender As Object, ByVal e As System.EventArgs)
        ' DataBinding handler for hidTime.
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Formatting uses CurrentCulture, so if Time holds a time or date value, the separators
        ' and order in the text depend on the server's culture settings. Code that parses it back
        ' must use the same culture.
        target.Value = Convert.ToString(container.DataItem("Time"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the hidStatus hidden input for one row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control146() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidStatus"
        ' Hooks __DataBinding__control146, which copies the Status column.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control146
        Return ctrl
    End Function

    '''<summary>
    '''hidStatus control. 
    '''<para>
    '''The "<see cref="M:ASP.emr_ipprescriptions_aspx.__DataBinding__control146" />" method is the DataBinding event handler for this control.
    '''</para>
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control146(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Per-row DataBinding handler for hidStatus.
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Status is carried as plain text. A numeric status such as 2 becomes "2", and a null
        ' status becomes an empty string, which other code cannot tell apart from a blank text
        ' status.
        target.Value = Convert.ToString(container.DataItem("Status"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the hdnModeFreq hidden input. Unlike the other fields built here, it gets no
    ''' DataBinding handler.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control147() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnModeFreq"
        ' The value starts as an empty string every time the row is built. Data binding never
        ' writes this field, so after a postback its value is whatever text the browser posted
        ' back.
        ctrl.Value = ""
        Return ctrl
    End Function

    ''' <summary>
    ''' Creates the hidden input with ID txtVisitDate for one row. Despite the txt prefix it is a
    ''' hidden field, not a text box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control148() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtVisitDate"
        ' Hooks __DataBinding__control148, which fills the field from PrescDate.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control148
        Return ctrl
    End Function

    '''<summary>
    '''txtVisitDate control. 
    '''<para>
    '''The "<see cref="M:ASP.emr_ipprescriptions_aspx.__DataBinding__control148" />" method is the DataBinding event handler for this control.
    '''</para>
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control148(ByVal sender As Object, ByVal e As System.EventArgs)
        ' DataBinding handler for txtVisitDate.
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The column read is PrescDate, so this field holds the prescription date, formatted with
        ' the server's current culture. Renaming the ID or the column must keep the two ends in
        ' step by hand.
        target.Value = Convert.ToString(container.DataItem("PrescDate"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the hidFavourite hidden input for one row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control149() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidFavourite"
        ' Hooks __DataBinding__control149, which reads the Favourite column.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control149
        Return ctrl
    End Function

    '''<summary>
    '''hidFavourite control. 
    '''<para>
    '''The "<see cref="M:ASP.emr_ipprescriptions_aspx.__DataBinding__control149" />" method is the DataBinding event handler for this control.
    '''</para>
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control149(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Per-row handler for hidFavourite.
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' A null Favourite yields "". A Boolean yields "True" or "False", and a 0/1 integer yields
        ' "0" or "1". Which of these appears depends entirely on the column type the data source
        ' returns.
        target.Value = Convert.ToString(container.DataItem("Favourite"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the hidIsConsumable hidden input for one row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control150() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidIsConsumable"
        ' Hooks __DataBinding__control150, which fills the field from IsConsumable.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control150
        Return ctrl
    End Function

    '''<summary>
    '''hidIsConsumable control. 
    '''<para>
    '''The "<see cref="M:ASP.emr_ipprescriptions_aspx.__DataBinding__control150" />" method is the DataBinding event handler for this control.
    '''</para>
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control150(ByVal sender As Object, ByVal e As System.EventArgs)
        ' DataBinding handler for hidIsConsumable.
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Like the other flag columns, the text form follows the column's type. A Boolean True
        ' becomes "True", so comparisons on the read side must match that exact text.
        target.Value = Convert.ToString(container.DataItem("IsConsumable"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the hidCatagoryAlias hidden input for one row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control151() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidCatagoryAlias"
        ' Hooks __DataBinding__control151, which reads a column whose name is spelled differently
        ' from this ID.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control151
        Return ctrl
    End Function

    '''<summary>
    '''hidCatagoryAlias control. 
    '''<para>
    '''The "<see cref="M:ASP.emr_ipprescriptions_aspx.__DataBinding__control151" />" method is the DataBinding event handler for this control.
    '''</para>
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control151(ByVal sender As Object, ByVal e As System.EventArgs)
        ' DataBinding handler for hidCatagoryAlias.
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The column name is catgalias, not the spelling in the control ID. The string here must
        ' match the data source's column name, while the ID is what page code looks up.
        target.Value = Convert.ToString(container.DataItem("catgalias"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the hidSaveEdited hidden input for one row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control152() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidSaveEdited"
        ' Hooks __DataBinding__control152, which reads SaveAndEditted.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control152
        Return ctrl
    End Function

    '''<summary>
    '''hidSaveEdited control. 
    '''<para>
    '''The "<see cref="M:ASP.emr_ipprescriptions_aspx.__DataBinding__control152" />" method is the DataBinding event handler for this control.
    '''</para>
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control152(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Per-row handler for hidSaveEdited.
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The column name has a double t (SaveAndEditted), unlike the ID. Changing either spelling
        ' alone breaks the lookup or any code that finds the field by ID.
        target.Value = Convert.ToString(container.DataItem("SaveAndEditted"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the hidusercode hidden input for one row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control153() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidusercode"
        ' Hooks __DataBinding__control153, which reads the USERCODE column.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control153
        Return ctrl
    End Function

    '''<summary>
    '''hidusercode control. 
    '''<para>
    '''The "<see cref="M:ASP.emr_ipprescriptions_aspx.__DataBinding__control153" />" method is the DataBinding event handler for this control.
    '''</para>
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control153(ByVal sender As Object, ByVal e As System.EventArgs)
        ' DataBinding handler for hidusercode.
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' USERCODE is copied as text for each row independently. Rows with different user codes
        ' keep them separate because each row's field is a distinct control.
        target.Value = Convert.ToString(container.DataItem("USERCODE"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the hidItemControlledDrug hidden input for one row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control154() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidItemControlledDrug"
        ' Hooks __DataBinding__control154, which reads the ControlledDrug column.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control154
        Return ctrl
    End Function

    '''<summary>
    '''hidItemControlledDrug control. 
    '''<para>
    '''The "<see cref="M:ASP.emr_ipprescriptions_aspx.__DataBinding__control154" />" method is the DataBinding event handler for this control.
    '''</para>
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control154(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Per-row handler for hidItemControlledDrug.
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The ID carries an Item prefix that the column name ControlledDrug does not. A null
        ' column leaves the field as "", the same text an empty string column would give.
        target.Value = Convert.ToString(container.DataItem("ControlledDrug"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the hidPrescEndDate hidden input for one row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control155() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidPrescEndDate"
        ' Hooks __DataBinding__control155, which fills the field from PrescEnddate.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control155
        Return ctrl
    End Function

    '''<summary>
    '''hidPrescEndDate control. 
    '''<para>
    '''The "<see cref="M:ASP.emr_ipprescriptions_aspx.__DataBinding__control155" />" method is the DataBinding event handler for this control.
    '''</para>
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control155(ByVal sender As Object, ByVal e As System.EventArgs)
        ' DataBinding handler for hidPrescEndDate.
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The column is spelled PrescEnddate with a lower-case d. A date value is rendered with
        ' CurrentCulture, and a null end date becomes "", so readers must handle an empty value as
        ' well as a formatted date.
        target.Value = Convert.ToString(container.DataItem("PrescEnddate"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the hidPrescStartDate hidden input for one row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control156() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidPrescStartDate"
        ' Hooks __DataBinding__control156, which reads PrescStartDate.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control156
        Return ctrl
    End Function

    '''<summary>
    '''hidPrescStartDate control. 
    '''<para>
    '''The "<see cref="M:ASP.emr_ipprescriptions_aspx.__DataBinding__control156" />" method is the DataBinding event handler for this control.
    '''</para>
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control156(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Per-row handler for hidPrescStartDate.
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Uses the same culture-dependent conversion as hidPrescEndDate. Comparing the two fields
        ' as text only works if both are parsed back with that same culture.
        target.Value = Convert.ToString(container.DataItem("PrescStartDate"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the hidDrugMarked hidden input for one row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control157() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidDrugMarked"
        ' Hooks __DataBinding__control157, which reads DrugMarked.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control157
        Return ctrl
    End Function

    '''<summary>
    '''hidDrugMarked control. 
    '''<para>
    '''The "<see cref="M:ASP.emr_ipprescriptions_aspx.__DataBinding__control157" />" method is the DataBinding event handler for this control.
    '''</para>
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control157(ByVal sender As Object, ByVal e As System.EventArgs)
        ' DataBinding handler for hidDrugMarked.
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' DrugMarked is copied as text through the same late-bound lookup. A missing column fails
        ' here, and a null value gives "".
        target.Value = Convert.ToString(container.DataItem("DrugMarked"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the hidRemoveReason hidden input for one row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control158() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidRemoveReason"
        ' Hooks __DataBinding__control158, which copies the RemoveReason column.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control158
        Return ctrl
    End Function

    '''<summary>
    '''hidRemoveReason control. 
    '''<para>
    '''The "<see cref="M:ASP.emr_ipprescriptions_aspx.__DataBinding__control158" />" method is the DataBinding event handler for this control.
    '''</para>
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control158(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Per-row handler for hidRemoveReason.
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' RemoveReason is copied as is, with no trimming or length limit applied here. A null
        ' reason becomes "", so an unremoved row and a removed row with no reason look the same in
        ' this field.
        target.Value = Convert.ToString(container.DataItem("RemoveReason"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the hidPdcSlno hidden input for one row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control159() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidPdcSlno"
        ' Hooks __DataBinding__control159, which reads the PDC_SLNO column.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control159
        Return ctrl
    End Function

    '''<summary>
    '''hidPdcSlno control. 
    '''<para>
    '''The "<see cref="M:ASP.emr_ipprescriptions_aspx.__DataBinding__control159" />" method is the DataBinding event handler for this control.
    '''</para>
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control159(ByVal sender As Object, ByVal e As System.EventArgs)
        ' DataBinding handler for hidPdcSlno.
        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' PDC_SLNO is read by its exact name. An integer such as 57 becomes "57" and a null
        ' becomes "", so readers must treat "" as no value rather than parse it.
        target.Value = Convert.ToString(container.DataItem("PDC_SLNO"),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the hidopnkey hidden input for one row, with the same hidden type attribute and
    ''' per-row ID as the other fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control160() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidopnkey"
        ' Binding this field's value depends on __DataBinding__control160, which runs when the row
        ' is data-bound.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control160
        Return ctrl
    End Function

End Class
End Namespace
