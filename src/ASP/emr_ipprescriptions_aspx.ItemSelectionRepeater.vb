' Builds the item-selection repeater and its footer row, a set of page-level hidden inputs with
' their starting values, and per-row controls whose values are filled during data binding. Each
' builder method creates one control, ties it to this page through TemplateControl, stores it in a
' page field where one exists, and returns it to the caller that adds it to the tree. The footer
' builder runs each time the repeater instantiates its footer template. The DataBinding handlers
' run only when DataBind reaches their control, and read the index and data item of the
' RepeaterItem that contains it. Render order follows the order of the AddParsedSubObject calls,
' with literal markup supplying the table tags between controls.
#Region "Imports"
Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

#End Region

Namespace ASP

    Partial Public Class emr_ipprescriptions_aspx
        Inherits Global.EMR_IPPrescriptions

#Region "rptItemSelection"

        ''' <summary>
        ''' Fills the container that the repeater's FooterTemplate passes in with one table row.
        ''' Literal markup opens and closes the plain td cells, and the nested builders supply
        ''' inputs, hidden fields, image buttons, a select, an image, a label and complete table
        ''' cells. Controls render in the order they are added, so moving a call moves its control
        ''' into a different cell. The attribute makes the debugger step over this method.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control187(ByVal ctrl As System.Web.UI.Control)
            ' These locals only hold each built control until it is added. None is read again
            ' after its AddParsedSubObject call, so adding or removing a column touches only the
            ' matching build and add lines.
            Dim chkBox As HtmlInputCheckBox
            Dim cell3, cell4, cell5 As HtmlTableCell
            Dim txt2 As HtmlInputText
            Dim hdn6, hdn7, hdn8, hdn9, hdn10, hdn11 As HtmlInputHidden
            Dim cell1 As HtmlTableCell
            Dim hdn12 As HtmlInputHidden
            Dim imgBtn1 As ImageButton
            Dim txt3 As HtmlInputText
            Dim hdn13, hdn14 As HtmlInputHidden
            Dim cell6 As HtmlTableCell
            Dim txt4 As HtmlInputText
            Dim hdn15 As HtmlInputHidden
            Dim cell7, cell8 As HtmlTableCell
            Dim txt1 As HtmlInputText
            Dim cell9 As HtmlTableCell
            Dim hdn16 As HtmlInputHidden
            Dim select1 As HtmlSelect
            Dim cell10, cell11, cell12 As HtmlTableCell
            Dim hdn17 As HtmlInputHidden
            Dim imgBtn2 As ImageButton
            Dim hdn18 As HtmlInputHidden
            Dim img1 As HtmlImage
            Dim hdn1, hdn19 As HtmlInputHidden
            Dim lbl1 As Label
            Dim hdn2, hdn3, hdn4, hdn5 As HtmlInputHidden
            Dim cell2 As HtmlTableCell
            ' Adding children through IParserAccessor, as the page parser does, lets the container
            ' accept each child its own way; for a plain container this appends to Controls in
            ' call order.
            Dim parser As IParserAccessor = ctrl
            ' Static markup from the page's resource data comes first, ahead of the check box. The
            ' literal that follows the check box closes the cell the box sits in.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8495, 259, True))
            chkBox = __BuildControl__control188()
            parser.AddParsedSubObject(chkBox)
            ' After the check box's cell is closed, cell1 renders its own td tags because it is an
            ' HtmlTableCell control, not literal text.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                " & vbCrLf & "                                            </td>" & vbCrLf & "                                            "))
            cell1 = __BuildControl__control189()
            parser.AddParsedSubObject(cell1)
            ' Opens the cell that holds txt1 and the hidden inputs hdn1 to hdn5 added after it;
            ' the literal that follows hdn5 closes this cell.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            " & vbCrLf & "                                            <td style='width: 15%;'>" & vbCrLf & "                                                "))
            txt1 = __BuildControl__control206()
            parser.AddParsedSubObject(txt1)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            hdn1 = __BuildControl__control207()
            parser.AddParsedSubObject(hdn1)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            hdn2 = __BuildControl__control208()
            parser.AddParsedSubObject(hdn2)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            hdn3 = __BuildControl__control209()
            parser.AddParsedSubObject(hdn3)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            hdn4 = __BuildControl__control210()
            parser.AddParsedSubObject(hdn4)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            hdn5 = __BuildControl__control211()
            parser.AddParsedSubObject(hdn5)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            "))
            ' cell2 through cell5 are complete cells emitted back to back, with only whitespace
            ' literals between them.
            cell2 = __BuildControl__control212()
            parser.AddParsedSubObject(cell2)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            cell3 = __BuildControl__control214()
            parser.AddParsedSubObject(cell3)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            cell4 = __BuildControl__control217()
            parser.AddParsedSubObject(cell4)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            cell5 = __BuildControl__control221()
            parser.AddParsedSubObject(cell5)
            ' Opens the cell for txt2, the seven hidden inputs hdn6 to hdn12 and the first image
            ' button, all closed by the literal after imgBtn1.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            <td style='width: 6%;'>" & vbCrLf & "                                                "))
            txt2 = __BuildControl__control224()
            parser.AddParsedSubObject(txt2)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            hdn6 = __BuildControl__control225()
            parser.AddParsedSubObject(hdn6)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            hdn7 = __BuildControl__control226()
            parser.AddParsedSubObject(hdn7)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            hdn8 = __BuildControl__control227()
            parser.AddParsedSubObject(hdn8)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            hdn9 = __BuildControl__control228()
            parser.AddParsedSubObject(hdn9)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            hdn10 = __BuildControl__control229()
            parser.AddParsedSubObject(hdn10)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            hdn11 = __BuildControl__control230()
            parser.AddParsedSubObject(hdn11)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            hdn12 = __BuildControl__control231()
            parser.AddParsedSubObject(hdn12)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            imgBtn1 = __BuildControl__control232()
            parser.AddParsedSubObject(imgBtn1)
            ' Closes the image button's cell and opens a narrower one for txt3 with hdn13 and
            ' hdn14.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                " & vbCrLf & "                                            </td>" & vbCrLf & "                                            <td style='width: 4%;'>" & vbCrLf & "                                                "))
            txt3 = __BuildControl__control233()
            parser.AddParsedSubObject(txt3)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            hdn13 = __BuildControl__control234()
            parser.AddParsedSubObject(hdn13)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            hdn14 = __BuildControl__control235()
            parser.AddParsedSubObject(hdn14)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            "))
            cell6 = __BuildControl__control236()
            parser.AddParsedSubObject(cell6)
            ' Another plain cell, this one holding txt4 and hdn15.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            <td style='width: 6%;'>" & vbCrLf & "                                                "))
            txt4 = __BuildControl__control239()
            parser.AddParsedSubObject(txt4)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            hdn15 = __BuildControl__control240()
            parser.AddParsedSubObject(hdn15)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            "))
            cell7 = __BuildControl__control241()
            parser.AddParsedSubObject(cell7)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "                                            "))
            cell8 = __BuildControl__control248()
            parser.AddParsedSubObject(cell8)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & vbCrLf & vbCrLf & "                                            "))
            cell9 = __BuildControl__control254()
            parser.AddParsedSubObject(cell9)
            ' Opens a cell with class ClsStatus for hdn16 and the select. The class attribute
            ' exists only in this literal text, so it must be kept if the literal is edited.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            " & vbCrLf & "                                            <td style='width: 6%;'  class=""ClsStatus"">" & vbCrLf & "                                                " & vbCrLf & "                                                "))
            hdn16 = __BuildControl__control256()
            parser.AddParsedSubObject(hdn16)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            select1 = __BuildControl__control257()
            parser.AddParsedSubObject(select1)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                " & vbCrLf & "                                            </td>" & vbCrLf & "                                            "))
            cell10 = __BuildControl__control263()
            parser.AddParsedSubObject(cell10)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            cell11 = __BuildControl__control266()
            parser.AddParsedSubObject(cell11)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            cell12 = __BuildControl__control268()
            parser.AddParsedSubObject(cell12)
            ' Right-aligned cell holding hdn17 and the second image button.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            <td align=""right"" style='width: 1%;'>" & vbCrLf & "                                                "))
            hdn17 = __BuildControl__control271()
            parser.AddParsedSubObject(hdn17)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            imgBtn2 = __BuildControl__control272()
            parser.AddParsedSubObject(imgBtn2)
            ' Closes the button's cell and opens one for hdn18 and the image.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            " & vbCrLf & "                                            <td  style='width: 1%;'>" & vbCrLf & "                                                "))
            hdn18 = __BuildControl__control273()
            parser.AddParsedSubObject(hdn18)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            img1 = __BuildControl__control274()
            parser.AddParsedSubObject(img1)
            ' Opens the last cell, class ClsdayNo, for hdn19 and the label.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            <td  style='width: 1%;' class=""ClsdayNo"">" & vbCrLf & "                                                "))
            hdn19 = __BuildControl__control275()
            parser.AddParsedSubObject(hdn19)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
            lbl1 = __BuildControl__control276()
            parser.AddParsedSubObject(lbl1)
            ' Closes the footer row and then the table. This works because the footer is the last
            ' template a Repeater renders; the matching opening table tag has to come from output
            ' rendered before it.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        </table>" & vbCrLf & "                                    "))
        End Sub

        ''' <summary>
        ''' Creates rptItemSelection and registers its three templates. Each CompiledTemplateBuilder
        ''' wraps a build method that the repeater calls whenever it instantiates that template:
        ''' header and footer once per data bind, the item template once per data row. With an empty
        ''' but non-null data source, no items are built but the header and footer still are, so the
        ''' footer row appears even when there are no items.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlrptItemSelection() As Repeater
            Dim ctrl As Repeater = New Repeater()
            ' The page field receives the same instance that is returned, so page code reaches the
            ' repeater through rptItemSelection.
            rptItemSelection = ctrl
            ' Ties the repeater to this page, so template content and resource-based literals
            ' resolve against this page.
            ctrl.TemplateControl = Me
            ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control6))
            ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control24))
            ' The footer is built by the method above after all items, which is why its closing
            ' table markup lands last.
            ctrl.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control187))
            ' Because Repeater is a naming container, this ID becomes the prefix of the client IDs
            ' of controls inside it.
            ctrl.ID = "rptItemSelection"
            Return ctrl
        End Function

#End Region

#Region "Hidden fields"

        ''' <summary>
        ''' Builds the page-level hidden input hdnPrevsCheckvalidation, stores it in its field and
        ''' starts it at "0". On a postback, the value posted by the browser replaces this starting
        ''' value during load, so "0" holds only on first render or when no value is posted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdnPrevsCheckvalidation() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            hdnPrevsCheckvalidation = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnPrevsCheckvalidation"
            ctrl.Value = "0"
            Return ctrl
        End Function

        ''' <summary>
        ''' hidPending starts at "N"; server code that reads it after a postback sees the browser's
        ''' posted value, not this default.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhidPending() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            hidPending = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidPending"
            ctrl.Value = "N"
            Return ctrl
        End Function

        ''' <summary>
        ''' hidSave follows the same "N" starting value and the same postback rule as hidPending.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhidSave() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            hidSave = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidSave"
            ctrl.Value = "N"
            Return ctrl
        End Function

        ''' <summary>
        ''' hidDefaultUOM and the four builders after it follow the same steps with an explicitly
        ''' blank starting value, so any content they carry must be set later by server code or
        ''' arrive in the posted form.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhidDefaultUOM() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            hidDefaultUOM = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidDefaultUOM"
            ctrl.Value = ""
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhidIsHideColumn() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            hidIsHideColumn = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidIsHideColumn"
            ctrl.Value = ""
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhidIsmandatColumns() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            hidIsmandatColumns = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidIsmandatColumns"
            ctrl.Value = ""
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhidSosPeriodHrs() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            hidSosPeriodHrs = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidSosPeriodHrs"
            ctrl.Value = ""
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhidControllDrugHrs() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            hidControllDrugHrs = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidControllDrugHrs"
            ctrl.Value = ""
            Return ctrl
        End Function

        ''' <summary>
        ''' hdnMaxVsnOrder, hdnVsnOrderMulti and hdnOnceOnlyItem never have Value assigned here, so
        ''' they carry nothing until code or a postback sets them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdnMaxVsnOrder() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            hdnMaxVsnOrder = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnMaxVsnOrder"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdnVsnOrderMulti() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            hdnVsnOrderMulti = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnVsnOrderMulti"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhdnOnceOnlyItem() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            hdnOnceOnlyItem = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnOnceOnlyItem"
            Return ctrl
        End Function

#End Region

#Region "rptTaperedFreq header and item template controls"

        ''' <summary>
        ''' Fills a template container with one block of static markup from the page's resource
        ''' data. Nothing in it is data bound, so every instantiation renders the same text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control277(ByVal ctrl As System.Web.UI.Control)
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8754, 1527, True))
        End Sub

        ''' <summary>
        ''' Builds a per-row hidden input named hdnSlno with no page field, because each repeater
        ''' row gets its own instance. Since a RepeaterItem is a naming container, the same ID
        ''' repeats across rows without clashing, and the rendered client IDs differ.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control279() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnSlno"
            ' The value is set only through this handler, so it stays empty until DataBind reaches
            ' the control.
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control279
            Return ctrl
        End Function

        ''' <summary>
        ''' Writes the row number counted from 1. The binding container is the RepeaterItem holding
        ''' this input, and ItemIndex counts from 0, so the third row gets "3". The cast requires
        ''' that the nearest binding container be a RepeaterItem; any other container makes CType
        ''' throw InvalidCastException.
        ''' </summary>
        Public Sub __DataBinding__control279(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            container = CType(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(container.ItemIndex + 1, CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' hidItemSlno, unlike hdnSlno, takes the row's ItemSlno value from the data rather than
        ''' the row position, so the two can differ when the data is filtered or sorted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control280() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidItemSlno"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control280
            Return ctrl
        End Function

        ''' <summary>
        ''' DataItem is typed Object, so DataItem("ItemSlno") is resolved at run time through the
        ''' item's default indexer, for example a DataRowView's column lookup. An item without such
        ''' an indexer or column makes this throw at bind time. A DBNull or Nothing value becomes an
        ''' empty string through Convert.ToString.
        ''' </summary>
        Public Sub __DataBinding__control280(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            container = CType(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("ItemSlno"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control281() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnPeriodType"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control281
            Return ctrl
        End Function

        ''' <summary>
        ''' Same lookup, for the PeriodType column. The quoted name is the only link to the data
        ''' source, so a renamed column fails only when binding runs.
        ''' </summary>
        Public Sub __DataBinding__control281(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            container = CType(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("PeriodType"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control282() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnPeriodTypeDesc"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control282
            Return ctrl
        End Function

        ''' <summary>
        ''' Copies PeriodTypeDesc as text, with the same null handling as the handlers above.
        ''' </summary>
        Public Sub __DataBinding__control282(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            container = CType(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("PeriodTypeDesc"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control283() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidcancelled"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control283
            Return ctrl
        End Function

        ''' <summary>
        ''' Copies the Cancelled column as text; if the column holds a Boolean, the result is "True"
        ''' or "False".
        ''' </summary>
        Public Sub __DataBinding__control283(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            container = CType(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("Cancelled"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control284() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidItemCode"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control284
            Return ctrl
        End Function

        ''' <summary>
        ''' Copies ItemCode into the row's hidden input, so each row posts back its own code.
        ''' </summary>
        Public Sub __DataBinding__control284(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            container = CType(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("ItemCode"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control285() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidMultiDosageDesc"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control285
            Return ctrl
        End Function

        ''' <summary>
        ''' Reads the column keyed "MutiDosageDesc", which is spelled differently from the control
        ''' ID. The key must match the data source's column name exactly, whatever the ID is.
        ''' </summary>
        Public Sub __DataBinding__control285(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            container = CType(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("MutiDosageDesc"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control286() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidMultiDosageCode"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control286
            Return ctrl
        End Function

        ''' <summary>
        ''' Reads "MutiDosage" for hidMultiDosageCode; the same rule applies, and the key must match
        ''' the column name as written.
        ''' </summary>
        Public Sub __DataBinding__control286(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            container = CType(target.BindingContainer, RepeaterItem)
            target.Value = Convert.ToString(container.DataItem("MutiDosage"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Creates a literal with two static strings and one data-bound slot. It renders static
        ''' string 0, then bound string 0, then static string 1, so the row number sits between two
        ''' whitespace runs. It has no ID or field, so server code cannot look it up by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control287() As DataBoundLiteralControl
            Dim ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
            ctrl.TemplateControl = Me
            ctrl.SetStaticString(0, vbCrLf & "                                                        ")
            ctrl.SetStaticString(1, vbCrLf & "                                                        ")
            AddHandler ctrl.DataBinding, AddressOf __DataBind__control287
            Return ctrl
        End Function

        ''' <summary>
        ''' Fills the bound slot with the same ItemIndex + 1 as hdnSlno, so the visible number and
        ''' the hidden number agree for each row; the first row shows 1 and its hdnSlno holds "1".
        ''' </summary>
        Public Sub __DataBind__control287(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As RepeaterItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(target.BindingContainer, RepeaterItem)
            target.SetDataBoundString(0, Convert.ToString(container.ItemIndex + 1, CultureInfo.CurrentCulture))
        End Sub

#End Region

    End Class

End Namespace
