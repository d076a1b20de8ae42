Option Explicit On

Namespace ASP
Partial Public Class emr_ipprescriptions_aspx
    Inherits Global.EMR_IPPrescriptions

    ''' <summary>
    ''' Creates the Hidden2 hidden input, stores it on the page's Hidden2 field and returns it to
    ''' the caller, which places it in the control tree. Unlike the two hidden fields below, no
    ''' starting Value is set, so its value comes only from what the browser posts back.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlHidden2() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()
        ' The field is assigned before the control is returned, so page code can read and write
        ' Hidden2 directly instead of searching for it with FindControl.
        Me.Hidden2 = __ctrl
        __ctrl.TemplateControl = Me
        ' Writing type through IAttributeAccessor stores it in the control's attribute collection,
        ' so the rendered input keeps the explicit type="hidden" from the markup.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "Hidden2"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the hdnActMedRptRsn hidden input the same way as Hidden2 and publishes it on the page
    ''' field of the same name. It also gives the input a starting value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnActMedRptRsn() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hdnActMedRptRsn = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdnActMedRptRsn"
        ' The empty starting value applies to each new request. On a postback, the value the
        ' browser submits replaces it once posted data is loaded, because HtmlInputHidden takes
        ' part in post data handling.
        __ctrl.Value = ""
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the hdnDisconReason hidden input, exposes it through the hdnDisconReason field and
    ''' starts it empty. On postback its value follows the same rules as hdnActMedRptRsn.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnDisconReason() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hdnDisconReason = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdnDisconReason"
        __ctrl.Value = ""
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens the item-selection table and its first header cell as one literal whose class list can
    ''' be extended at bind time. The header cells built below are appended after it, and
    ''' __BuildControl__control6 adds them in this order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control7() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        ' Two static strings and one bound slot render as static 0, then bound 0, then static 1.
        ' The bound text therefore lands inside the table's class attribute, right after
        ' "TableDataHover ".
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                         <table width=""100%"" border=""0"" cellspacing=""0"" cellpadding=""2"" class=""TableData FS11 TableDataHover ")
        __ctrl.SetStaticString(1, """" & vbCrLf & "                                            id=""tblItemSelect"">" & vbCrLf & "                                            <thead>" & vbCrLf & "                                            <tr class=""TableHead"">" & vbCrLf & "                                                <th style='width: 2%' >Sl#" & vbCrLf & "                                                </th>" & vbCrLf & "                                                ")
        ' The bound slot is filled only when DataBinding fires on this control. If the header is
        ' never data-bound, the slot renders empty and the table gets only its fixed classes.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control7
        Return __ctrl
    End Function

    ''' <summary>
    ''' Appends the DrugDatabase class to the table when the page's ViewState flag of that name is
    ''' set. Page styles or scripts can then tell the two modes apart by class.
    ''' </summary>
    Public Sub __DataBind__control7(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        ' The cast needs the binding container to be a RepeaterItem and throws if it is anything
        ' else, even though Container is not used after this line.
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' CBool turns a missing ViewState entry (Nothing) into False, so the default is no extra
        ' class. With the flag True the attribute becomes class="TableData FS11 TableDataHover
        ' DrugDatabase". A stored value that CBool cannot convert, such as a non-numeric string,
        ' throws here.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(CBool(Me.ViewState("DrugDatabase")), "DrugDatabase", ""), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Builds the server-side Generic column header, with ID hdrGeneric. Page code can reach it
    ''' through FindControl on the containing item, because it is not stored on a page field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control8() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("th")
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 14%")
        __ctrl.Align = "left"
        __ctrl.ID = "hdrGeneric"
        ' The generic class is also on each row's generic cell (tdItemGeneric in
        ' __BuildControl__control28), so a rule or script that targets that class affects the
        ' header and the row cells together.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "generic")
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Generic" & vbCrLf & "                                                "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Strength header cell, hdrStrength, left-aligned at 5% width. It allows long words
    ''' to wrap.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control9() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("th")
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 5%;word-break: break-word;")
        __ctrl.Align = "left"
        __ctrl.ID = "hdrStrength"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Strength" & vbCrLf & "                                                "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the centered Dosage header cell, hdrDosage.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control10() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("th")
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 5%;word-break: break-word;")
        __ctrl.Align = "center"
        __ctrl.ID = "hdrDosage"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        ' The caption is wrapped in a label with class lblDosageHead, so the text can be styled or
        ' replaced separately from the cell itself.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("<label class=""lblDosageHead"">Dosage</label>" & vbCrLf & "                                                "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the UOM header cell, hdrUOM. Its caption is wrapped in a label with class lblUOMHead,
    ''' for the same reason as the Dosage caption.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control11() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("th")
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 3%")
        __ctrl.Align = "left"
        __ctrl.ID = "hdrUOM"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("<label class=""lblUOMHead"">UOM</label>" & vbCrLf & "                                                "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the narrow MF header cell, hdrMultFrequency, at 2% width.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control12() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("th")
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 2%")
        __ctrl.Align = "left"
        __ctrl.ID = "hdrMultFrequency"
        ' The title attribute provides the tooltip that spells out the two-letter caption.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Multiple Frequency Selection")
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("MF" & vbCrLf & "                                                "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Frequency header cell, hdrFrequency, at 6% width with word wrapping.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control13() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("th")
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 6%;word-break: break-word;")
        __ctrl.Align = "left"
        __ctrl.ID = "hdrFrequency"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Frequency" & vbCrLf & "                                                "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Route header cell, hdrRoute, at 4% width.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control14() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("th")
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 4%;word-break: break-word;")
        __ctrl.Align = "left"
        __ctrl.ID = "hdrRoute"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Route" & vbCrLf & "                                                "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the First Dose Time header cell, hdrschdtime, with a tooltip that gives the longer
    ''' wording.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control15() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("th")
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 6%;word-break: break-word;")
        __ctrl.Align = "left"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "First Dose Time (Schedule Start Time)")
        __ctrl.ID = "hdrschdtime"
        ' The clsFirstDose class lets this column header be selected by class, separately from its
        ' ID.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsFirstDose")
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("First Dose Time" & vbCrLf & "                                                "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Remarks header cell, hdrRemarks, marked with class ClsRemarks.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control16() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("th")
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 6%;word-break: break-word;")
        __ctrl.Align = "left"
        __ctrl.ID = "hdrRemarks"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "ClsRemarks")
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Remarks" & vbCrLf & "                                                "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Period header cell, hdrPeriod.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control17() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("th")
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 7%;word-break: break-word;")
        __ctrl.Align = "left"
        __ctrl.ID = "hdrPeriod"
        ' The Total Qty header (__BuildControl__control19) carries the same clsContinuePresc
        ' class, so anything that selects that class acts on both columns at once.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsContinuePresc")
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Period" & vbCrLf & "                                                "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds a 1%-wide header cell with class tdType and no ID. Page code therefore cannot find it
    ''' with FindControl, and only its class identifies it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control18() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("th")
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 1%;word-break: break-word;")
        __ctrl.Align = "left"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "tdType")
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        ' The caption comes from the template's resource block rather than from an inline string
        ' literal.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3435, 322, True))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the right-aligned Total Qty header cell, hdrTotalQty.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control19() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("th")
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 3%;word-break: break-word;")
        __ctrl.Align = "right"
        __ctrl.ID = "hdrTotalQty"
        ' This header shares clsContinuePresc with the Period header.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "clsContinuePresc")
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Total Qty" & vbCrLf & "                                                "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Status header cell, hdrStatus, which is the widest of the right-hand columns at
    ''' 10%.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control20() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("th")
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 10%;word-break: break-word;")
        __ctrl.Align = "left"
        __ctrl.ID = "hdrStatus"
        ' The class value includes a trailing space, but it still names ClsStatus. That is the
        ' same class given to the hdrMark header next, so the two headers can be selected
        ' together.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "ClsStatus ")
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Status" & vbCrLf & "                                                "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "Add to drug schedule" header cell, hdrMark, at 4% width.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control21() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("th")
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 4%")
        __ctrl.Align = "left"
        ' Shares the ClsStatus class with the Status header.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "ClsStatus")
        __ctrl.ID = "hdrMark"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Add to drug schedule" & vbCrLf & "                                                "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Once Only Drug header cell, hdrOnceOnly.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control22() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("th")
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 3%;word-break: break-word;")
        __ctrl.Align = "left"
        __ctrl.ID = "hdrOnceOnly"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Once Only Drug" & vbCrLf & "                                                "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the centered 1%-wide header cell hdrOneTime. It has no caption text, only whitespace,
    ''' so it renders as a blank column heading.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control23() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("th")
        __ctrl.TemplateControl = Me
        __ctrl.Align = "center"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 1%;")
        __ctrl.ID = "hdrOneTime"
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        ' Whitespace is the cell's only child, which keeps the header visually empty while still
        ' reserving the column.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the container passed in with the whole header row. It starts with the literal that
    ''' opens the table, then adds each header cell in column order with whitespace literals between
    ''' them, and ends with a literal from the resource block. The order of the AddParsedSubObject
    ''' calls is the rendered column order, so it has to match the cell order in the row markup.
    ''' Moving or removing one cell here without the matching row cell shifts every column after it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control6(ByVal __ctrl As System.Web.UI.Control)
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control7()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control8()
        __parser.AddParsedSubObject(__ctrl2)
        ' The Medicine header is plain markup rather than a server control, so it has no ID and
        ' cannot be reached from page code.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                <th style='width: 15%' align=""left"">Medicine" & vbCrLf & "                                                </th>" & vbCrLf & "                                                "))
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control9()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control10()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control11()
        __parser.AddParsedSubObject(__ctrl5)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control12()
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control13()
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control14()
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim __ctrl9 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control15()
        __parser.AddParsedSubObject(__ctrl9)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim __ctrl10 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control16()
        __parser.AddParsedSubObject(__ctrl10)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim __ctrl11 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control17()
        __parser.AddParsedSubObject(__ctrl11)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim __ctrl12 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control18()
        __parser.AddParsedSubObject(__ctrl12)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim __ctrl13 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control19()
        __parser.AddParsedSubObject(__ctrl13)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim __ctrl14 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control20()
        __parser.AddParsedSubObject(__ctrl14)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim __ctrl15 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control21()
        __parser.AddParsedSubObject(__ctrl15)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim __ctrl16 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control22()
        __parser.AddParsedSubObject(__ctrl16)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        Dim __ctrl17 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control23()
        __parser.AddParsedSubObject(__ctrl17)
        ' Appends the static markup that follows the last header cell, taken from the template's
        ' resource block.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3757, 592, True))
    End Sub

    ''' <summary>
    ''' Creates the literal that shows a row's serial number. Only its bound slot carries content,
    ''' because the single static string is never set and so renders empty.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control26() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        ' One static string and one bound slot render as static 0 followed by bound 0.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control26
        Return __ctrl
    End Function

    ''' <summary>
    ''' Writes the row's serial number. For rows flagged as external medicines it adds a red E
    ''' marker with an "External Medicine" tooltip.
    ''' </summary>
    Public Sub __DataBind__control26(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The text is written into the label without encoding, so the span renders as markup. For
        ' example, Slno 3 with ExternalMedicine "Y" gives 3 followed by the red E span, and "N"
        ' gives just 3. DataItem is used late-bound, so the row object must accept a column name
        ' as an indexer.
        target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("Slno") & IIf(Container.DataItem("ExternalMedicine") = "Y", "<span style='color:red;text-align:right;font-weight:bold;' title='External Medicine'> E </span>", ""), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Wraps the serial-number literal in a server-side label, lblSlno, so each repeater row has
    ''' its own findable label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control25() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        __ctrl.TemplateControl = Me
        ' Each repeater item is its own naming container, so the same ID can repeat on every row
        ' without clashing.
        __ctrl.ID = "lblSlno"
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control26()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the per-row hdnSlNumber hidden input. It is not stored on a page field because there
    ''' is one per repeater item, and its value is set when the row is data-bound.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control27() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdnSlNumber"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control27
        Return __ctrl
    End Function

    ''' <summary>
    ''' Copies the row's ItemSlno into the hidden input, so the number travels back with the form on
    ''' postback.
    ''' </summary>
    Public Sub __DataBinding__control27(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim dataBindingExpressionBuilderTarget As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(dataBindingExpressionBuilderTarget.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Convert.ToString turns a DBNull ItemSlno into an empty string rather than throwing, so
        ' rows without a number simply get an empty hidden value.
        dataBindingExpressionBuilderTarget.Value = System.Convert.ToString(Container.DataItem("ItemSlno"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Creates the literal that holds the generic name inside the generic cell, with whitespace
    ''' before and after it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control29() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        ' The layout is static 0, then the bound name, then static 1.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.SetStaticString(0, vbCrLf & "                                                ")
        __ctrl.SetStaticString(1, vbCrLf & "                                            ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control29
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the bound slot with the row's GenericName, formatted with the current culture.
    ''' </summary>
    Public Sub __DataBind__control29(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("GenericName"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Builds the server-side generic-name cell, tdItemGeneric, for each row. It holds the name
    ''' literal and gets data attributes at bind time, and it is a server control so page code can
    ''' find the cell per row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control28() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "tdItemGeneric"
        ' The generic class matches the Generic header's class, while MedGeneric separates row
        ' cells from the header.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "generic MedGeneric")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "word-break: break-word;")
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control29()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        ' The cell's own DataBinding handler runs before its children are bound, so the attributes
        ' are in place before the name literal is filled.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control28
        Return __ctrl
    End Function

    ''' <summary>
    ''' Stamps the cell with the code that identifies its item, plus the external-medicine flag, so
    ''' client-side code can read them from the cell.
    ''' </summary>
    Public Sub __DataBinding__control28(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim dataBindingExpressionBuilderTarget As System.Web.UI.HtmlControls.HtmlTableCell = CType(sender, System.Web.UI.HtmlControls.HtmlTableCell)
        Container = CType(dataBindingExpressionBuilderTarget.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' IIf evaluates both branches, so every row must expose ExternalMedicineCode and
        ' GenericCode, even though only one is used. For example, ExternalMedicine "Y" uses
        ' ExternalMedicineCode, and any other value uses GenericCode.
        CType(dataBindingExpressionBuilderTarget, System.Web.UI.IAttributeAccessor).SetAttribute("data-itemcode", System.Convert.ToString(IIf(Container.DataItem("ExternalMedicine") = "Y", Container.DataItem("ExternalMedicineCode"), Container.DataItem("GenericCode")), System.Globalization.CultureInfo.CurrentCulture))
        ' The flag is copied as stored, so scripts see the raw value such as "Y" rather than a
        ' boolean.
        CType(dataBindingExpressionBuilderTarget, System.Web.UI.IAttributeAccessor).SetAttribute("data-extmedicine", System.Convert.ToString(Container.DataItem("ExternalMedicine"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Opens the brand-name cell as plain markup instead of a server control. Its data attributes
    ''' are spliced into the literal at bind time, so this cell has no ID and page code cannot reach
    ''' it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control30() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        ' Three static strings and two bound slots interleave as static 0, bound 0, static 1,
        ' bound 1, static 2. That yields <td ... data-itemcode='code' data-extmedicine='flag' >.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                            <td style=""word-break: break-word;"" class=""MedBrand"" data-itemcode='")
        __ctrl.SetStaticString(1, "' data-extmedicine='")
        __ctrl.SetStaticString(2, "' >" & vbCrLf & "                                             ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control30
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the brand cell's attributes using the same external-medicine rule as the generic cell.
    ''' The difference is that a normal row gets ItemCode here where the generic cell gets
    ''' GenericCode.
    ''' </summary>
    Public Sub __DataBind__control30(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Because IIf evaluates both arguments, ExternalMedicineCode and ItemCode must both exist
        ' in the row. The value lands between single quotes in the markup as it is, without
        ' encoding.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(Container.DataItem("ExternalMedicine") = "Y", Container.DataItem("ExternalMedicineCode"), Container.DataItem("ItemCode")), System.Globalization.CultureInfo.CurrentCulture))
        ' The external-medicine flag goes into the second slot unchanged, so it matches
        ' data-extmedicine on the generic cell of the same row.
        target.SetDataBoundString(1, System.Convert.ToString(Container.DataItem("ExternalMedicine"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub
End Class
End Namespace
