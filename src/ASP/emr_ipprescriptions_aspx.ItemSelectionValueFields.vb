Option Explicit On


Namespace ASP
Partial Public Class emr_ipprescriptions_aspx
    Inherits Global.EMR_IPPrescriptions

    ''' <summary>
    ''' The DebuggerNonUserCode attribute makes the debugger step over this builder, so stepping
    ''' goes straight past control creation while breakpoints in the binding handlers still hit.
    ''' Each call returns a new input, so no two repeater rows ever share one control instance.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control117() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        ' Writing through IAttributeAccessor puts type="hidden" into the control's Attributes
        ' collection, which is emitted on the rendered input tag alongside the id and value.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        '''' hidUOM
        ctrl.ID = "hidUOM"
        ' The handler runs only when DataBind reaches this control through the page, repeater or
        ' item. Until then Value stays empty. On a postback that does not rebind, Value keeps what
        ' the browser posted back rather than the row's data.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control117
        Return ctrl
    End Function

    ''' <summary>
    ''' Copies the UOM column of the row being bound into this row's hidden input. The sender is the
    ''' input itself and e carries nothing used here; every handler in this class follows the same
    ''' three steps.
    ''' </summary>
    Public Sub __DataBinding__control117(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        ' sender is the control whose DataBinding event fired, so the cast recovers the input the
        ' matching builder created.
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        ' BindingContainer is the nearest naming container, which inside a repeater is the
        ' RepeaterItem for the row. If the input is moved outside the item template, this cast
        ' throws InvalidCastException.
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' DataItem is typed Object, so the ("UOM") index is resolved by late binding at run
            ' time against whatever row object the data source supplied. A missing column fails
            ' here. Convert.ToString turns Nothing or DBNull into an empty string, so a null UOM
            ' renders as value="".
            target.Value = Convert.ToString(Container.DataItem("UOM"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control118() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        '''' hidUOMCode
        ctrl.ID = "hidUOMCode"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control118
        Return ctrl
    End Function

    ''' <summary>
    ''' Binds the UOMCODE column to the hidUOMCode input. The ID and the column string differ, so
    ''' renaming either one does not change the other.
    ''' </summary>
    Public Sub __DataBinding__control118(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' CurrentCulture affects only non-string values. A text code column passes through
            ' unchanged.
            target.Value = Convert.ToString(Container.DataItem("UOMCODE"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control119() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        '''' hidFrequency
        ctrl.ID = "hidFrequency"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control119
        Return ctrl
    End Function

    ''' <summary>
    ''' Fills hidFrequency from Frequency, falling back to Multidosage when Frequency is database
    ''' null.
    ''' </summary>
    Public Sub __DataBinding__control119(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' IIf is an ordinary function, so both column lookups and both ToString calls run
            ' before the choice is made; both columns must exist in every row. DBNull.ToString()
            ' returns an empty string, so neither branch throws on null. Example: Frequency DBNull
            ' and Multidosage "1-0-1" gives "1-0-1". Frequency "X" gives "X" whatever Multidosage
            ' holds. An empty-string Frequency is not DBNull, so it is kept and Multidosage is
            ' ignored.
            target.Value = Convert.ToString(IIf(IsDBNull(Container.DataItem("Frequency")), Container.DataItem("Multidosage").ToString(), Container.DataItem("Frequency").ToString()), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control120() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        '''' hidFMCode
        ctrl.ID = "hidFMCode"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control120
        Return ctrl
    End Function

    ''' <summary>
    ''' Binds FM_CODE to hidFMCode. Like each single-column handler here, a null value becomes an
    ''' empty string rather than an error.
    ''' </summary>
    Public Sub __DataBinding__control120(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.Value = Convert.ToString(Container.DataItem("FM_CODE"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control121() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        '''' hidRoute
        ctrl.ID = "hidRoute"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control121
        Return ctrl
    End Function

    ''' <summary>
    ''' Binds the Route column. The route code is held separately in hidRouteCode by the control135
    ''' handler, so a row carries both the text and its code.
    ''' </summary>
    Public Sub __DataBinding__control121(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.Value = Convert.ToString(Container.DataItem("Route"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control122() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        '''' hidRemarks
        ctrl.ID = "hidRemarks"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control122
        Return ctrl
    End Function

    ''' <summary>
    ''' Binds the Remarks column to hidRemarks. The text goes into the value as is; hidRemarkCode
    ''' holds the matching code from a different column.
    ''' </summary>
    Public Sub __DataBinding__control122(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.Value = Convert.ToString(Container.DataItem("Remarks"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control123() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        '''' hidRemarkCode
        ctrl.ID = "hidRemarkCode"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control123
        Return ctrl
    End Function

    ''' <summary>
    ''' The hidRemarkCode input is filled from the RMCode column, not from a column named after the
    ''' ID.
    ''' </summary>
    Public Sub __DataBinding__control123(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.Value = Convert.ToString(Container.DataItem("RMCode"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control124() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        '''' hidPeriod
        ctrl.ID = "hidPeriod"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control124
        Return ctrl
    End Function

    ''' <summary>
    ''' Binds Period. It is converted with the current culture, so a non-integer numeric period
    ''' would render with that culture's decimal separator.
    ''' </summary>
    Public Sub __DataBinding__control124(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.Value = Convert.ToString(Container.DataItem("Period"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control125() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        '''' hidPeriodType
        ctrl.ID = "hidPeriodType"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control125
        Return ctrl
    End Function

    ''' <summary>
    ''' Binds PeriodType. Its description comes from a separate column in control126, so the two can
    ''' be read independently on the client.
    ''' </summary>
    Public Sub __DataBinding__control125(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.Value = Convert.ToString(Container.DataItem("PeriodType"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control126() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        '''' hidPeriodDesc
        ctrl.ID = "hidPeriodDesc"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control126
        Return ctrl
    End Function

    ''' <summary>
    ''' The hidPeriodDesc input reads the PeriodTypeDesc column; the ID and column name do not
    ''' match.
    ''' </summary>
    Public Sub __DataBinding__control126(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.Value = Convert.ToString(Container.DataItem("PeriodTypeDesc"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control127() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' This is the only input in this class given a CSS class. Because repeater items prefix
        ' each rendered id per row, a shared class lets script or styles find every row's
        ' prescription-type field with one selector.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsHidPrescType")
        '''' hidPrescType
        ctrl.ID = "hidPrescType"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control127
        Return ctrl
    End Function

    ''' <summary>
    ''' Binds PrescType to the input that carries the clsHidPrescType class.
    ''' </summary>
    Public Sub __DataBinding__control127(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.Value = Convert.ToString(Container.DataItem("PrescType"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control128() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        '''' hidTotalQty
        ctrl.ID = "hidTotalQty"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control128
        Return ctrl
    End Function

    ''' <summary>
    ''' Binds Total_Qty.
    ''' </summary>
    Public Sub __DataBinding__control128(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' A numeric quantity is formatted by CurrentCulture. For example, 2.5 renders as "2.5"
            ' under en-US but "2,5" under de-DE, so anything reading this value has to expect the
            ' server culture's separator.
            target.Value = Convert.ToString(Container.DataItem("Total_Qty"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control129() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        '''' hidGenericCode
        ctrl.ID = "hidGenericCode"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control129
        Return ctrl
    End Function

    ''' <summary>
    ''' Chooses between two code columns based on ExternalMedicine.
    ''' </summary>
    Public Sub __DataBinding__control129(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' The comparison with "Y" is late-bound because DataItem is Object. Both code columns
            ' are read before IIf chooses, so both must exist. Example: ExternalMedicine "Y" with
            ' ExternalMedicineCode "E1" and GenericCode "G1" gives "E1". "N" gives "G1".
            target.Value = Convert.ToString(IIf(Container.DataItem("ExternalMedicine") = "Y", Container.DataItem("ExternalMedicineCode"), Container.DataItem("GenericCode")), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control130() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        '''' hidItemCode
        ctrl.ID = "hidItemCode"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control130
        Return ctrl
    End Function

    ''' <summary>
    ''' Uses the same ExternalMedicine test as control129. For a row with "Y", hidItemCode and
    ''' hidGenericCode therefore both hold ExternalMedicineCode.
    ''' </summary>
    Public Sub __DataBinding__control130(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' Only the third argument differs from the generic-code handler: non-external rows
            ' take ItemCode. Example: "N" with ItemCode "I7" gives "I7".
            target.Value = Convert.ToString(IIf(Container.DataItem("ExternalMedicine") = "Y", Container.DataItem("ExternalMedicineCode"), Container.DataItem("ItemCode")), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control131() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        '''' hdnMultipleFreq
        ctrl.ID = "hdnMultipleFreq"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control131
        Return ctrl
    End Function

    ''' <summary>
    ''' Binds MultipleFreq to hdnMultipleFreq, the one input here whose ID uses the hdn prefix
    ''' instead of hid.
    ''' </summary>
    Public Sub __DataBinding__control131(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.Value = Convert.ToString(Container.DataItem("MultipleFreq"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control132() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        '''' hidFrequencyCode
        ctrl.ID = "hidFrequencyCode"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control132
        Return ctrl
    End Function

    ''' <summary>
    ''' Binds FrequencyCode directly with no fallback. Unlike hidFrequency, a null here stays an
    ''' empty string instead of borrowing Multidosage.
    ''' </summary>
    Public Sub __DataBinding__control132(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.Value = Convert.ToString(Container.DataItem("FrequencyCode"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control133() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        '''' hidAutoTimeChange
        ctrl.ID = "hidAutoTimeChange"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control133
        Return ctrl
    End Function

    ''' <summary>
    ''' Binds AutoTimeChange. Whatever flag value the column holds is passed through as its string
    ''' form.
    ''' </summary>
    Public Sub __DataBinding__control133(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.Value = Convert.ToString(Container.DataItem("AutoTimeChange"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control134() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        '''' hidchangeqty
        ctrl.ID = "hidchangeqty"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control134
        Return ctrl
    End Function

    ''' <summary>
    ''' Binds the changeqty column to hidchangeqty. The lower-case ID must be matched exactly by any
    ''' FindControl lookup on the item.
    ''' </summary>
    Public Sub __DataBinding__control134(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.Value = Convert.ToString(Container.DataItem("changeqty"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control135() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        '''' hidRouteCode
        ctrl.ID = "hidRouteCode"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control135
        Return ctrl
    End Function

    ''' <summary>
    ''' Binds RouteCode, the code that goes with the Route text in hidRoute.
    ''' </summary>
    Public Sub __DataBinding__control135(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.Value = Convert.ToString(Container.DataItem("RouteCode"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control136() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        '''' hidMrp
        ctrl.ID = "hidMrp"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control136
        Return ctrl
    End Function

    ''' <summary>
    ''' Binds Mrp. A decimal price follows the same culture rule as Total_Qty, so 12.5 can render as
    ''' "12,5".
    ''' </summary>
    Public Sub __DataBinding__control136(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            target.Value = Convert.ToString(Container.DataItem("Mrp"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds hidBilled the same way as the other inputs. Its value is set only when its
    ''' DataBinding handler runs for the row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control137() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden

        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        '''' hidBilled
        ctrl.ID = "hidBilled"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control137
        Return ctrl
    End Function
End Class
End Namespace
