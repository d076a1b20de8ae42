Namespace ASP
    Partial Public Class emr_ipprescriptions_aspx
        Inherits Global.EMR_IPPrescriptions

        ''' <summary>
        ''' Builds the hidden field hidFootGeneric, one of the sixteen controls that the
        ''' tdfootergeneric cell holds next to the medicine search box. A hidden input's value is
        ''' posted with the form and loaded back into Value on postback. Client script can therefore
        ''' write into it, and server code can read it after submit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control192() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputHidden

            tmp = New System.Web.UI.HtmlControls.HtmlInputHidden()
            ' Writes the type attribute as hidden, which is the input type this control already
            ' renders, so the field stays invisible whatever else is set on it.
            tmp.Attributes("type") = "hidden"
            ' The ID is the key that server code uses to find this field. Inside a naming
            ' container it is also the base of the client-side id and the posted name, so renaming
            ' it here alone breaks both script lookups and server lookups.
            tmp.ID = "hidFootGeneric"
            Return tmp
        End Function

        ''' <summary>
        ''' Builds hidFootFavourite in the same way: a hidden input with no initial value attribute,
        ''' so its Value reads as an empty string until the client posts something into it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control193() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputHidden

            tmp = New System.Web.UI.HtmlControls.HtmlInputHidden()
            tmp.Attributes("type") = "hidden"
            tmp.ID = "hidFootFavourite"
            Return tmp
        End Function

        ''' <summary>
        ''' Builds hidFootSaveAndEdit. Like the two fields before it, it has no TemplateControl and
        ''' no initial value, and it depends on the containing cell for its place in the page.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control194() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputHidden

            tmp = New System.Web.UI.HtmlControls.HtmlInputHidden()
            tmp.Attributes("type") = "hidden"
            tmp.ID = "hidFootSaveAndEdit"
            Return tmp
        End Function

        ''' <summary>
        ''' Builds hidControlledDrug, the first field here given an explicit empty value, which
        ''' renders value="" in the markup. Server code sees an empty string either way, because
        ''' Value returns empty when the attribute is missing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control195() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputHidden

            tmp = New System.Web.UI.HtmlControls.HtmlInputHidden()
            tmp.Attributes("type") = "hidden"
            tmp.ID = "hidControlledDrug"
            ' On postback, the submitted value replaces this empty default while postback data
            ' loads, so this line only decides what the first render sends.
            tmp.Value = ""
            Return tmp
        End Function

        ''' <summary>
        ''' Builds hidFootPrescEndDate, an empty hidden field that travels with the form, so a value
        ''' filled in on the client reaches the server on submit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control196() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputHidden

            tmp = New System.Web.UI.HtmlControls.HtmlInputHidden()
            tmp.Attributes("type") = "hidden"
            tmp.ID = "hidFootPrescEndDate"
            tmp.Value = ""
            Return tmp
        End Function

        ''' <summary>
        ''' Builds hidFootPrescStartDate with the same empty default as the end-date field. The two
        ''' are adjacent in the cell's child order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control197() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputHidden

            tmp = New System.Web.UI.HtmlControls.HtmlInputHidden()
            tmp.Attributes("type") = "hidden"
            tmp.ID = "hidFootPrescStartDate"
            tmp.Value = ""
            Return tmp
        End Function

        ''' <summary>
        ''' Builds hidFootDrugMarked, an empty hidden field that follows the same pattern as
        ''' hidControlledDrug.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control198() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputHidden

            tmp = New System.Web.UI.HtmlControls.HtmlInputHidden()
            tmp.Attributes("type") = "hidden"
            tmp.ID = "hidFootDrugMarked"
            tmp.Value = ""
            Return tmp
        End Function

        ''' <summary>
        ''' Builds hidFootRemoveReason, an empty hidden field that follows the same pattern.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control199() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputHidden

            tmp = New System.Web.UI.HtmlControls.HtmlInputHidden()
            tmp.Attributes("type") = "hidden"
            tmp.ID = "hidFootRemoveReason"
            tmp.Value = ""
            Return tmp
        End Function

        ''' <summary>
        ''' Builds hidFootPdcSlno, an empty hidden field that follows the same pattern.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control200() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputHidden

            tmp = New System.Web.UI.HtmlControls.HtmlInputHidden()
            tmp.Attributes("type") = "hidden"
            tmp.ID = "hidFootPdcSlno"
            tmp.Value = ""
            Return tmp
        End Function

        ''' <summary>
        ''' Builds hidFootopnkey, an empty hidden field that follows the same pattern.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control201() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputHidden

            tmp = New System.Web.UI.HtmlControls.HtmlInputHidden()
            tmp.Attributes("type") = "hidden"
            tmp.ID = "hidFootopnkey"
            tmp.Value = ""
            Return tmp
        End Function

        ''' <summary>
        ''' Builds hidFootDoCode, an empty hidden field that follows the same pattern.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control202() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputHidden

            tmp = New System.Web.UI.HtmlControls.HtmlInputHidden()
            tmp.Attributes("type") = "hidden"
            tmp.ID = "hidFootDoCode"
            tmp.Value = ""
            Return tmp
        End Function

        ''' <summary>
        ''' Builds hidFootDrslno, an empty hidden field that follows the same pattern.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control203() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputHidden

            tmp = New System.Web.UI.HtmlControls.HtmlInputHidden()
            tmp.Attributes("type") = "hidden"
            tmp.ID = "hidFootDrslno"
            tmp.Value = ""
            Return tmp
        End Function

        ''' <summary>
        ''' Builds hidFootActMedRptReason, the last of the fields here that render an explicit empty
        ''' value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control204() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputHidden

            tmp = New System.Web.UI.HtmlControls.HtmlInputHidden()
            tmp.Attributes("type") = "hidden"
            tmp.ID = "hidFootActMedRptReason"
            tmp.Value = ""
            Return tmp
        End Function

        ''' <summary>
        ''' Builds hidFootScheme, the last child control of the generic cell. Unlike the fields just
        ''' before it, it gets no value attribute, so the first render sends none.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control205() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputHidden

            tmp = New System.Web.UI.HtmlControls.HtmlInputHidden()
            tmp.Attributes("type") = "hidden"
            tmp.ID = "hidFootScheme"
            Return tmp
        End Function

        ''' <summary>
        ''' Builds the tdfootergeneric cell and fills it with the medicine text box and the hidden
        ''' fields in a fixed order. Children are added through IParserAccessor.AddParsedSubObject,
        ''' exactly as parsed markup would add them. The order of these calls is both the render
        ''' order and each child's index in the cell's Controls collection, so inserting or
        ''' reordering calls affects any code that reaches children by position.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control189() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim tmp As System.Web.UI.HtmlControls.HtmlTableCell

            tmp = New System.Web.UI.HtmlControls.HtmlTableCell("td")
            ' Setting TemplateControl ties the cell to this page, so relative paths and
            ' template-level lookups made through it resolve against the page.
            tmp.TemplateControl = Me
            tmp.ID = "tdfootergeneric"
            ' The class and width are written as plain HTML attributes. The width is a percentage
            ' of the containing table rather than a pixel size.
            tmp.Attributes("class") = "generic"
            tmp.Attributes("style") = "width: 14%;"

            Dim __parser As System.Web.UI.IParserAccessor
            ' The cast exposes AddParsedSubObject, which HtmlTableCell implements to accept child
            ' controls as if they came from parsed markup.
            __parser = CType(tmp, System.Web.UI.IParserAccessor)

            ' The whitespace literals between children reproduce the line breaks and indentation
            ' of the markup. They render as text and also take slots in Controls, so the first
            ' real control sits at index 1, not index 0.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputText
            ' control190 and control191 supply the first two child controls, an HtmlInputText and
            ' an HtmlInputHidden. The builders for the rest follow in numeric order.
            __ctrl1 = Me.__BuildControl__control190()
            __parser.AddParsedSubObject(__ctrl1)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl2 = Me.__BuildControl__control191()
            __parser.AddParsedSubObject(__ctrl2)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlInputHidden
            ' From here, each step adds one hidden field built above, control192 through
            ' control205, each preceded by a whitespace literal. With sixteen controls and
            ' seventeen literals, the cell ends with thirty-three children.
            __ctrl3 = Me.__BuildControl__control192()
            __parser.AddParsedSubObject(__ctrl3)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl4 = Me.__BuildControl__control193()
            __parser.AddParsedSubObject(__ctrl4)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl5 = Me.__BuildControl__control194()
            __parser.AddParsedSubObject(__ctrl5)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl6 = Me.__BuildControl__control195()
            __parser.AddParsedSubObject(__ctrl6)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl7 = Me.__BuildControl__control196()
            __parser.AddParsedSubObject(__ctrl7)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl8 = Me.__BuildControl__control197()
            __parser.AddParsedSubObject(__ctrl8)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl9 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl9 = Me.__BuildControl__control198()
            __parser.AddParsedSubObject(__ctrl9)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl10 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl10 = Me.__BuildControl__control199()
            __parser.AddParsedSubObject(__ctrl10)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl11 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl11 = Me.__BuildControl__control200()
            __parser.AddParsedSubObject(__ctrl11)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl12 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl12 = Me.__BuildControl__control201()
            __parser.AddParsedSubObject(__ctrl12)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl13 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl13 = Me.__BuildControl__control202()
            __parser.AddParsedSubObject(__ctrl13)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl14 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl14 = Me.__BuildControl__control203()
            __parser.AddParsedSubObject(__ctrl14)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl15 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl15 = Me.__BuildControl__control204()
            __parser.AddParsedSubObject(__ctrl15)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl16 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl16 = Me.__BuildControl__control205()
            __parser.AddParsedSubObject(__ctrl16)

            ' The closing literal has a shorter indent, matching the cell's end tag in the markup.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))

            ' The cell is returned unattached. Its IDs only join a naming container once the
            ' caller places it in the control tree.
            Return tmp
        End Function

        ''' <summary>
        ''' Builds txtMedicine, the medicine name search box. Browser autocomplete and spell-check
        ''' are switched off, so the browser shows neither its saved entries nor spelling marks in
        ''' the box.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control206() As System.Web.UI.HtmlControls.HtmlInputText
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputText

            tmp = New System.Web.UI.HtmlControls.HtmlInputText()
            tmp.TemplateControl = Me
            tmp.Attributes("type") = "text"
            ' Assigning Name does not set the posted field name. HtmlInputControl renders its
            ' UniqueID, which is built from the ID set below and any naming containers above it.
            tmp.Name = "txtMedicine"
            tmp.Attributes("placeholder") = "Search Medicine Name..."
            tmp.Attributes("spellcheck") = "false"
            tmp.Attributes("autocomplete") = "off"
            tmp.ID = "txtMedicine"
            tmp.Attributes("style") = "width: 95%;"
            ' MaxLength renders the maxlength attribute, so the browser stops typing at 100
            ' characters. This control does not trim or check the posted value, so server code
            ' receives whatever arrives.
            tmp.MaxLength = 100
            ' Mandatory is only a CSS class name on the element. Nothing in this control checks
            ' that the box is filled.
            tmp.Attributes("class") = "Mandatory"
            Return tmp
        End Function

        ''' <summary>
        ''' Builds txtFootItemCode, which is a hidden input despite its txt prefix. Like the fields
        ''' after it, it is created with TemplateControl set to this page.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control207() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputHidden

            tmp = New System.Web.UI.HtmlControls.HtmlInputHidden()
            tmp.TemplateControl = Me
            tmp.Attributes("type") = "hidden"
            tmp.ID = "txtFootItemCode"
            Return tmp
        End Function

        ''' <summary>
        ''' Builds hidFootItem, a hidden input with no initial value that is tied to this page
        ''' through TemplateControl.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control208() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputHidden

            tmp = New System.Web.UI.HtmlControls.HtmlInputHidden()
            tmp.TemplateControl = Me
            tmp.Attributes("type") = "hidden"
            tmp.ID = "hidFootItem"
            Return tmp
        End Function

        ''' <summary>
        ''' Builds hidFootCatagory, a hidden input with no initial value that is tied to this page.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control209() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputHidden

            tmp = New System.Web.UI.HtmlControls.HtmlInputHidden()
            tmp.TemplateControl = Me
            tmp.Attributes("type") = "hidden"
            tmp.ID = "hidFootCatagory"
            Return tmp
        End Function

        ''' <summary>
        ''' Builds hidFootIsconsumable, a hidden input with no initial value that is tied to this
        ''' page.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control210() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputHidden

            tmp = New System.Web.UI.HtmlControls.HtmlInputHidden()
            tmp.TemplateControl = Me
            tmp.Attributes("type") = "hidden"
            tmp.ID = "hidFootIsconsumable"
            Return tmp
        End Function

        ''' <summary>
        ''' Builds hidFootCategoryAlias, a hidden input with no initial value that is tied to this
        ''' page.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control211() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputHidden

            tmp = New System.Web.UI.HtmlControls.HtmlInputHidden()
            tmp.TemplateControl = Me
            tmp.Attributes("type") = "hidden"
            tmp.ID = "hidFootCategoryAlias"
            Return tmp
        End Function

        ''' <summary>
        ''' Builds txtStrength, a left-aligned free-text box. It has no class, so unlike the
        ''' medicine, dosage, unit and frequency boxes it is not marked Mandatory.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control213() As System.Web.UI.HtmlControls.HtmlInputText
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputText

            tmp = New System.Web.UI.HtmlControls.HtmlInputText()
            tmp.Attributes("type") = "text"
            tmp.Name = "txtStrength"
            tmp.Attributes("spellcheck") = "false"
            tmp.ID = "txtStrength"
            tmp.Attributes("style") = "width: 88%; text-align: left;"
            ' The browser limits this box to 15 characters; the posted value is not checked
            ' against that limit here.
            tmp.MaxLength = 15
            Return tmp
        End Function

        ''' <summary>
        ''' Builds the tdfooterStrength cell around the strength box. NoWrap renders the nowrap
        ''' attribute, so the cell's content stays on one line. The single box sits between two
        ''' whitespace literals, giving three children.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control212() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim tmp As System.Web.UI.HtmlControls.HtmlTableCell

            tmp = New System.Web.UI.HtmlControls.HtmlTableCell("td")
            tmp.TemplateControl = Me
            tmp.NoWrap = True
            tmp.ID = "tdfooterStrength"
            tmp.Attributes("style") = "width: 5%;"

            Dim __parser As System.Web.UI.IParserAccessor
            __parser = CType(tmp, System.Web.UI.IParserAccessor)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText
            __ctrl = Me.__BuildControl__control213()
            __parser.AddParsedSubObject(__ctrl)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))

            Return tmp
        End Function

        ''' <summary>
        ''' Builds txtDosage, a centred box with the Mandatory class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control215() As System.Web.UI.HtmlControls.HtmlInputText
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputText

            tmp = New System.Web.UI.HtmlControls.HtmlInputText()
            tmp.Attributes("type") = "text"
            tmp.Name = "txtDosage"
            tmp.Attributes("spellcheck") = "false"
            tmp.ID = "txtDosage"
            tmp.Attributes("style") = "width: 87%; text-align: center;"
            ' The browser limit is 5 characters: for example, "12.50" fits exactly, while "125.00"
            ' cannot be typed in full.
            tmp.MaxLength = 5
            tmp.Attributes("class") = "Mandatory"
            ' The handler returns numDotOnly's result, and when that result is false the browser
            ' drops the keystroke. Pasted text and text set by script do not raise keypress, so
            ' this filter covers typing only.
            tmp.Attributes("onkeypress") = "return numDotOnly(event);"
            Return tmp
        End Function

        ''' <summary>
        ''' Builds hdn_FooterDoseTime, a hidden field with no initial value. It sits in the dosage
        ''' cell after the dosage box.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control216() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputHidden

            tmp = New System.Web.UI.HtmlControls.HtmlInputHidden()
            tmp.Attributes("type") = "hidden"
            tmp.ID = "hdn_FooterDoseTime"
            Return tmp
        End Function

        ''' <summary>
        ''' Builds the tdfooterDosage cell, centred by its inline text-align style. Its children are
        ''' a literal, the dosage box, a literal with two line breaks, the hidden dose-time field
        ''' and a closing literal, so the hidden field sits at index 3.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control214() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim tmp As System.Web.UI.HtmlControls.HtmlTableCell

            tmp = New System.Web.UI.HtmlControls.HtmlTableCell("td")
            tmp.TemplateControl = Me
            tmp.Attributes("style") = "text-align: center;width: 5%;"
            tmp.ID = "tdfooterDosage"

            Dim __parser As System.Web.UI.IParserAccessor
            __parser = CType(tmp, System.Web.UI.IParserAccessor)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputText
            __ctrl1 = Me.__BuildControl__control215()
            __parser.AddParsedSubObject(__ctrl1)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                " & vbCrLf & "                                                "))

            Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl2 = Me.__BuildControl__control216()
            __parser.AddParsedSubObject(__ctrl2)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))

            Return tmp
        End Function

        ''' <summary>
        ''' Builds txtUOM, a left-aligned Mandatory box with browser autocomplete off.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control218() As System.Web.UI.HtmlControls.HtmlInputText
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputText

            tmp = New System.Web.UI.HtmlControls.HtmlInputText()
            tmp.Attributes("type") = "text"
            tmp.Name = "txtUOM"
            tmp.Attributes("spellcheck") = "false"
            tmp.Attributes("autocomplete") = "off"
            tmp.ID = "txtUOM"
            tmp.Attributes("style") = "width: 84%; text-align: left;"
            ' Like the dosage box, this box is limited in the browser to 5 characters.
            tmp.MaxLength = 5
            tmp.Attributes("class") = "Mandatory"
            Return tmp
        End Function

        ''' <summary>
        ''' Builds hidFootUOMName, a hidden companion placed right after the unit box in the same
        ''' cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control219() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputHidden

            tmp = New System.Web.UI.HtmlControls.HtmlInputHidden()
            tmp.Attributes("type") = "hidden"
            tmp.ID = "hidFootUOMName"
            Return tmp
        End Function

        ''' <summary>
        ''' Builds hidFootUOMCode, the second hidden companion in the unit cell. Together with
        ''' hidFootUOMName, it gives that cell one visible input and two hidden ones.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control220() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputHidden

            tmp = New System.Web.UI.HtmlControls.HtmlInputHidden()
            tmp.Attributes("type") = "hidden"
            tmp.ID = "hidFootUOMCode"
            Return tmp
        End Function

        ''' <summary>
        ''' Builds the tdfooterUOM cell, 3% wide with nowrap. It adds the unit box, then the name
        ''' field, then the code field, each after a whitespace literal, for seven children in all
        ''' with the code field at index 5.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control217() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim tmp As System.Web.UI.HtmlControls.HtmlTableCell

            tmp = New System.Web.UI.HtmlControls.HtmlTableCell("td")
            tmp.TemplateControl = Me
            tmp.NoWrap = True
            tmp.ID = "tdfooterUOM"
            tmp.Attributes("style") = "width: 3%;"

            Dim __parser As System.Web.UI.IParserAccessor
            __parser = CType(tmp, System.Web.UI.IParserAccessor)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputText
            __ctrl1 = Me.__BuildControl__control218()
            __parser.AddParsedSubObject(__ctrl1)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl2 = Me.__BuildControl__control219()
            __parser.AddParsedSubObject(__ctrl2)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl3 = Me.__BuildControl__control220()
            __parser.AddParsedSubObject(__ctrl3)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))

            Return tmp
        End Function

        ''' <summary>
        ''' Builds chkTaperedFreq. ApplyStyleSheetSkin runs first so any StyleSheetTheme skin is
        ''' applied before the ID and the other settings, and values set after it win over the skin.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control222() As System.Web.UI.WebControls.CheckBox
            Dim tmp As System.Web.UI.WebControls.CheckBox

            tmp = New System.Web.UI.WebControls.CheckBox()
            tmp.ApplyStyleSheetSkin(Me)
            tmp.ID = "chkTaperedFreq"
            ' AutoPostBack makes ticking or unticking the box submit the form at once, without
            ' waiting for another button.
            tmp.AutoPostBack = True
            ' The handler is attached every time the control is built, because the tree is rebuilt
            ' on each request. CheckedChanged fires during postback event processing only when the
            ' posted state differs from the one kept in view state.
            AddHandler tmp.CheckedChanged, AddressOf Me.chkTaperedFreq_CheckedChanged
            Return tmp
        End Function

        ''' <summary>
        ''' Builds btnhidmultfreq, a server Button with no Click handler attached here. Pressing it
        ''' raises a Command event with CommandName AddMultipleFreq, and that event bubbles up to
        ''' containing controls for handling.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control223() As System.Web.UI.WebControls.Button
            Dim tmp As System.Web.UI.WebControls.Button

            tmp = New System.Web.UI.WebControls.Button()
            tmp.ApplyStyleSheetSkin(Me)
            tmp.CommandName = "AddMultipleFreq"
            tmp.ID = "btnhidmultfreq"
            ' display:none hides the button but keeps it in the rendered form, so client script
            ' can still click it to post back. A button with Visible set to False would not render
            ' at all.
            tmp.Attributes("Style") = "display: none"
            Return tmp
        End Function

        ''' <summary>
        ''' Builds tdfooterchktapered, a 2% cell holding the checkbox and then the hidden button,
        ''' each after a whitespace literal, for five children.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control221() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim tmp As System.Web.UI.HtmlControls.HtmlTableCell

            tmp = New System.Web.UI.HtmlControls.HtmlTableCell("td")
            tmp.TemplateControl = Me
            ' Align renders the older align attribute on the cell, not a CSS rule.
            tmp.Align = "center"
            tmp.ID = "tdfooterchktapered"
            tmp.Attributes("style") = "width: 2%;"

            Dim __parser As System.Web.UI.IParserAccessor
            __parser = CType(tmp, System.Web.UI.IParserAccessor)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl1 As System.Web.UI.WebControls.CheckBox
            __ctrl1 = Me.__BuildControl__control222()
            __parser.AddParsedSubObject(__ctrl1)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

            Dim __ctrl2 As System.Web.UI.WebControls.Button
            __ctrl2 = Me.__BuildControl__control223()
            __parser.AddParsedSubObject(__ctrl2)

            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))

            Return tmp
        End Function

        ''' <summary>
        ''' Builds txtFrequency, a Mandatory box with browser autocomplete off. Its 40-character
        ''' browser limit is the largest here after the medicine box's 100.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control224() As System.Web.UI.HtmlControls.HtmlInputText
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputText

            tmp = New System.Web.UI.HtmlControls.HtmlInputText()
            tmp.TemplateControl = Me
            tmp.Attributes("type") = "text"
            tmp.Name = "txtFrequency"
            tmp.Attributes("spellcheck") = "false"
            tmp.Attributes("autocomplete") = "off"
            tmp.ID = "txtFrequency"
            tmp.Attributes("style") = "width: 91%;"
            tmp.MaxLength = 40
            tmp.Attributes("class") = "Mandatory"
            Return tmp
        End Function

        ''' <summary>
        ''' Builds hidFootFrequency, a hidden input with no initial value that is tied to this page
        ''' through TemplateControl.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control225() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputHidden

            tmp = New System.Web.UI.HtmlControls.HtmlInputHidden()
            tmp.TemplateControl = Me
            tmp.Attributes("type") = "hidden"
            tmp.ID = "hidFootFrequency"
            Return tmp
        End Function

        ''' <summary>
        ''' Builds txtFootFrequencyCode, which is a hidden input despite its txt prefix, with no
        ''' initial value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control226() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputHidden

            tmp = New System.Web.UI.HtmlControls.HtmlInputHidden()
            tmp.TemplateControl = Me
            tmp.Attributes("type") = "hidden"
            tmp.ID = "txtFootFrequencyCode"
            Return tmp
        End Function

        ''' <summary>
        ''' Builds txtFootSerialNo, which is also a hidden input despite its prefix, with no initial
        ''' value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control227() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputHidden

            tmp = New System.Web.UI.HtmlControls.HtmlInputHidden()
            tmp.TemplateControl = Me
            tmp.Attributes("type") = "hidden"
            tmp.ID = "txtFootSerialNo"
            Return tmp
        End Function

        ''' <summary>
        ''' Builds hidFootAutoTime, a hidden input with no initial value that is tied to this page.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control228() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputHidden

            tmp = New System.Web.UI.HtmlControls.HtmlInputHidden()
            tmp.TemplateControl = Me
            tmp.Attributes("type") = "hidden"
            tmp.ID = "hidFootAutoTime"
            Return tmp
        End Function

        ''' <summary>
        ''' Builds hidFootChangeqty, a hidden input with no initial value that is tied to this page.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control229() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputHidden

            tmp = New System.Web.UI.HtmlControls.HtmlInputHidden()
            tmp.TemplateControl = Me
            tmp.Attributes("type") = "hidden"
            tmp.ID = "hidFootChangeqty"
            Return tmp
        End Function

        ''' <summary>
        ''' Builds hidFootFMCode, a hidden input with no initial value that is tied to this page.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control230() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputHidden

            tmp = New System.Web.UI.HtmlControls.HtmlInputHidden()
            tmp.TemplateControl = Me
            tmp.Attributes("type") = "hidden"
            tmp.ID = "hidFootFMCode"
            Return tmp
        End Function

        ''' <summary>
        ''' Builds hidDosageSetting, a hidden input with no initial value that is tied to this page.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control231() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim tmp As System.Web.UI.HtmlControls.HtmlInputHidden

            tmp = New System.Web.UI.HtmlControls.HtmlInputHidden()
            tmp.TemplateControl = Me
            tmp.Attributes("type") = "hidden"
            tmp.ID = "hidDosageSetting"
            Return tmp
        End Function

        ''' <summary>
        ''' Builds the ImgClock image button. ApplyStyleSheetSkin runs after TemplateControl is set
        ''' and before the image, style and command settings, so these explicit values override any
        ''' skin.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control232() As System.Web.UI.WebControls.ImageButton
            Dim tmp As System.Web.UI.WebControls.ImageButton

            tmp = New System.Web.UI.WebControls.ImageButton()
            tmp.TemplateControl = Me
            tmp.ApplyStyleSheetSkin(Me)
            ' The image path is relative and has no ~ prefix, so it resolves against the folder of
            ' the page that owns the control. Moving the page to another folder changes which file
            ' is requested.
            tmp.ImageUrl = "../Img/alarm_clock.png"
            ' The inline style floats the icon right and shifts it 21px upward with a negative
            ' margin. The key is spelled Style, and attribute keys in this collection match
            ' regardless of case.
            tmp.Attributes("Style") = "width: 9px; margin-top: -21px;float: right; position: relative;"
            ' As with the hidden button, a click raises a Command event named btnFrequency that
            ' bubbles to containing controls. No Click handler is attached here.
            tmp.CommandName = "btnFrequency"
            ' CssClass renders as the class attribute, and ToolTip renders as the title that shows
            ' the hover text.
            tmp.CssClass = "NewButton"
            tmp.ID = "ImgClock"
            tmp.ToolTip = "Frequency Time"
            Return tmp
        End Function
    End Class

End Namespace
