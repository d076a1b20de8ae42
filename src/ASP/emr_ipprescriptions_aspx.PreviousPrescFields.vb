Namespace ASP
    Partial Public Class emr_ipprescriptions_aspx
        Inherits Global.EMR_IPPrescriptions

        ''' <summary>
        ''' Each builder in this group creates one hidden input for a repeater row and attaches its
        ''' DataBinding handler. The builder only constructs the control. The value arrives later,
        ''' when the containing RepeaterItem is data-bound and the handler fires, so a field that is
        ''' created but never bound renders with an empty value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control431() As System.Web.UI.HtmlControls.HtmlInputHidden
            ' A new instance is made on every call, so each repeater item gets its own copy of the
            ' field rather than sharing one control.
            Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            ' Writing type as a plain attribute keeps this field rendered the same way as every
            ' other hidden field built for the row.
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ' The same ID is given in every item. The RepeaterItem naming container gives each
            ' rendered copy a distinct client ID, and server code finds one row's copy with
            ' FindControl on that item.
            ctrl.ID = "hidPeriodDesc"
            ' Nothing else in the builder sets Value, so this handler is the only source of the
            ' field's content.
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control431
            Return ctrl
        End Function

        ''' <summary>
        ''' This runs once per repeater item during data binding. The sender is the hidden input
        ''' built above, and its BindingContainer is the RepeaterItem that holds the row.
        ''' </summary>
        Public Sub __DataBinding__control431(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            ' The cast needs the field to sit inside a Repeater template. Under any other binding
            ' container, CType throws InvalidCastException at bind time.
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' This stores PeriodTypeDesc, the text the visible period cell prints after Period,
            ' while hidPeriod keeps the number and hidPeriodType the PeriodType column. DataItem
            ' is typed Object, so DataItem("PeriodTypeDesc") is a late-bound call on the row
            ' object's default member. The column must therefore be present in every row. A DBNull
            ' value becomes an empty string through Convert.ToString.
            target.Value = System.Convert.ToString(container.DataItem("PeriodTypeDesc"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' The builder and handler pairs below follow the same shape. The ID in each builder and
        ''' the column name in each handler are the only parts that differ.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control432() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ' Each row then carries the quantity twice, once as visible cell text and once in this
            ' field.
            ctrl.ID = "hidTotalQty"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control432
            Return ctrl
        End Function

        Public Sub __DataBinding__control432(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' Total_Qty is the same column the visible quantity cell prints, and both convert it
            ' under the current culture. If the column is numeric, a value of 1.5 is written as
            ' "1,5" under a culture whose decimal separator is a comma, so any reader of the field
            ' must parse it with the same culture.
            target.Value = System.Convert.ToString(container.DataItem("Total_Qty"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control433() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ' The ID differs from the Billed column it is filled from. Binding goes by the column
            ' name in the handler, not by this ID.
            ctrl.ID = "hidBilled"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control433
            Return ctrl
        End Function

        Public Sub __DataBinding__control433(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' If Billed is a Boolean column, Convert.ToString yields "True" or "False". A DBNull
            ' value gives an empty string, so code reading the field sees three possible states
            ' rather than two.
            target.Value = System.Convert.ToString(container.DataItem("Billed"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control434() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidGenericCode"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control434
            Return ctrl
        End Function

        Public Sub __DataBinding__control434(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' GenericCode is read from its own column, separate from the GenericName column that
            ' fills hidGenericName. The code and the name in one row agree only as far as the data
            ' source keeps them consistent.
            target.Value = System.Convert.ToString(container.DataItem("GenericCode"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control435() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ' This ID names the row's item code field. It is separate from hidRMCode, which is
            ' filled from the RMCode column.
            ctrl.ID = "hidItemCode"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control435
            Return ctrl
        End Function

        Public Sub __DataBinding__control435(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' ItemCode is copied unchanged apart from the string conversion. Unlike the visible
            ' cells, no HtmlEncode call is made here before the value is assigned.
            target.Value = System.Convert.ToString(container.DataItem("ItemCode"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control436() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidFrequencyCode"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control436
            Return ctrl
        End Function

        ''' <summary>
        ''' This handler is bound to the same row as hidFrequency, but it reads a different column.
        ''' </summary>
        Public Sub __DataBinding__control436(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' FrequencyCode is read directly, with no DBNull fallback. hidFrequency falls back to
            ' Multidosage when Frequency is DBNull, so for such a row this field can be empty
            ' while hidFrequency holds text.
            target.Value = System.Convert.ToString(container.DataItem("FrequencyCode"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control437() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidRouteCode"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control437
            Return ctrl
        End Function

        Public Sub __DataBinding__control437(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' RouteCode pairs with hidRoute, which holds the Route text for the same row. The two
            ' come from separate columns and are not checked against each other.
            target.Value = System.Convert.ToString(container.DataItem("RouteCode"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control438() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidMrp"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control438
            Return ctrl
        End Function

        Public Sub __DataBinding__control438(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' If Mrp is a decimal such as 12.50, it is written as "12.50" under a culture with a
            ' period separator and as "12,50" under a comma culture. The stored text therefore
            ' depends on the server's current culture, not only on the data.
            target.Value = System.Convert.ToString(container.DataItem("Mrp"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control439() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidExternalMedicine"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control439
            Return ctrl
        End Function

        Public Sub __DataBinding__control439(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' ExternalMedicine is stored as its string form. A DBNull value becomes an empty
            ' string, which differs from any stored false or zero value.
            target.Value = System.Convert.ToString(container.DataItem("ExternalMedicine"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control440() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidTime"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control440
            Return ctrl
        End Function

        Public Sub __DataBinding__control440(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' If Time holds a DateTime, the current culture's date and time pattern decides the
            ' text. The same row can therefore produce different strings under different server
            ' cultures.
            target.Value = System.Convert.ToString(container.DataItem("Time"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control441() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidStatus"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control441
            Return ctrl
        End Function

        Public Sub __DataBinding__control441(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' Status is copied as text. This handler has no fallback, so a DBNull status leaves
            ' the field empty.
            target.Value = System.Convert.ToString(container.DataItem("Status"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control442() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ' The ID and the column it is filled from, FM_CODE, do not share a name. Renaming this
            ' ID leaves the data unchanged, but renaming the column breaks binding for every row.
            ctrl.ID = "hidFreqMCode"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control442
            Return ctrl
        End Function

        Public Sub __DataBinding__control442(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' FM_CODE is read with no fallback. This contrasts with the frequency text fields,
            ' which substitute Multidosage when Frequency is DBNull.
            target.Value = System.Convert.ToString(container.DataItem("FM_CODE"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control443() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ' Despite its txt prefix, this ID belongs to a hidden input. Code that looks it up by
            ' ID must treat it as an HtmlInputHidden, not as a text box.
            ctrl.ID = "txtPrescDate"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control443
            Return ctrl
        End Function

        Public Sub __DataBinding__control443(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' If PrescDate is a DateTime, the current culture orders the day, month and year. The
            ' same date can become "03/04/…" under one culture and "04/03/…" under another, so
            ' code that parses the field back must use the server's culture.
            target.Value = System.Convert.ToString(container.DataItem("PrescDate"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control444() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ' This field is filled from the Mark column. The name in the ID is not the column
            ' name, so both names must be kept in mind when tracing a value.
            ctrl.ID = "hidMarkSchedule"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control444
            Return ctrl
        End Function

        Public Sub __DataBinding__control444(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' Mark is copied as text. If the column is Boolean, code reading the field compares
            ' against "True" or "False", or against an empty string for DBNull.
            target.Value = System.Convert.ToString(container.DataItem("Mark"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control445() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ' This field is filled from the OnceOnly column, so the ID and the data column again
            ' differ in name.
            ctrl.ID = "hidOnceOnlyDrug"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control445
            Return ctrl
        End Function

        Public Sub __DataBinding__control445(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' OnceOnly follows the same DBNull-to-empty rule as the other columns in this group.
            target.Value = System.Convert.ToString(container.DataItem("OnceOnly"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control446() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidprevfavourite"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control446
            Return ctrl
        End Function

        Public Sub __DataBinding__control446(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' Favourite is copied per row. hidprevfavourite keeps the row's value beside the other
            ' hidden fields of the same item.
            target.Value = System.Convert.ToString(container.DataItem("Favourite"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control447() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidIsConsumable"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control447
            Return ctrl
        End Function

        Public Sub __DataBinding__control447(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' ISCONSUMABLE is requested in upper case, while most other columns here are in mixed
            ' case. The late-bound lookup must accept the name as written.
            target.Value = System.Convert.ToString(container.DataItem("ISCONSUMABLE"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control448() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidprevCatgAlias"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control448
            Return ctrl
        End Function

        Public Sub __DataBinding__control448(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' The column name catgalias is lower case and is used exactly as written. The field
            ' name hidprevCatgAlias differs from it.
            target.Value = System.Convert.ToString(container.DataItem("catgalias"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control449() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidFreqAutoTime"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control449
            Return ctrl
        End Function

        Public Sub __DataBinding__control449(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' AutoTimeChange feeds hidFreqAutoTime, and changeqty feeds hidFreqChangeqty in the
            ' next handler. Each field's value comes from the named column of the same row, with
            ' no calculation applied.
            target.Value = System.Convert.ToString(container.DataItem("AutoTimeChange"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control450() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidFreqChangeqty"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control450
            Return ctrl
        End Function

        Public Sub __DataBinding__control450(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' changeqty is stored as its string form. If the column is numeric, culture-specific
            ' formatting applies as it does for Total_Qty.
            target.Value = System.Convert.ToString(container.DataItem("changeqty"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control451() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidItemControlledDrug"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control451
            Return ctrl
        End Function

        Public Sub __DataBinding__control451(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' ControlledDrug is copied without transformation. A DBNull value yields an empty
            ' string.
            target.Value = System.Convert.ToString(container.DataItem("ControlledDrug"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control452() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidintmedstatus"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control452
            Return ctrl
        End Function

        Public Sub __DataBinding__control452(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As System.Web.UI.WebControls.RepeaterItem
            Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
            container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' IntmedStatus is stored under the lower-case ID hidintmedstatus. FindControl matches
            ' IDs case-sensitively, so lookups must use this exact casing.
            target.Value = System.Convert.ToString(container.DataItem("IntmedStatus"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control453() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            ' This ID uses the hdn prefix, like hdnMultipleFreq, rather than the hid prefix used
            ' by most fields in this group.
            ctrl.ID = "hdnItemStatus"
            ' AddressOf is checked when the code compiles, so the handler named here must exist
            ' with the (Object, EventArgs) signature that the DataBinding event expects.
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control453
            Return ctrl
        End Function

    End Class
End Namespace
