Option Explicit On


Namespace ASP
Partial Public Class emr_ipprescriptions_aspx
    Inherits Global.EMR_IPPrescriptions

    '''<summary>
    '''Control __BuildControl__control383.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control383(ByVal sender As System.Object, ByVal e As System.EventArgs)
                                                                    
        ' Runs once for each repeater row when that row's literal is data-bound. The cast throws
        ' an InvalidCastException if this handler is ever attached to a control that is not a
        ' DataBoundLiteralControl.
        Dim Target As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        ' BindingContainer is the RepeaterItem for the current row, because this literal is built
        ' inside the item template of rptSavedMultiFreq. A repeater's header item has no DataItem,
        ' so the lookup below would fail if the literal were moved into the header template.
        Dim Container As System.Web.UI.WebControls.RepeaterItem = CType(Target.BindingContainer,System.Web.UI.WebControls.RepeaterItem)
        ' Fills slot 0, the first data-bound slot of the literal, which is the text between its
        ' static segments. DataItem is typed Object, so the FreqName lookup is resolved at run
        ' time against the row object the data source supplies. A missing column raises an error
        ' during DataBind. A DBNull or Nothing value becomes an empty string through
        ' Convert.ToString.
        Target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("FreqName"), System.Globalization.CultureInfo.CurrentCulture))
    
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control384.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control384() As System.Web.UI.HtmlControls.HtmlInputHidden

        ' Called again each time the item template runs, so every row gets its own hidden input
        ' and no instance is shared between rows.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden
        
        __ctrl.TemplateControl = Me
        __ctrl.Attributes("type") = "hidden"
        ' The ID only has to be unique within one row. RepeaterItem is a naming container, so each
        ' row renders its own hdnAutoTimeChange with a client id prefixed by the repeater and row.
        ' Script must therefore find it relative to its row, not by the bare ID.
        __ctrl.ID = "hdnAutoTimeChange"
        ' The value is set only inside this DataBinding handler. Until the repeater is bound, the
        ' input holds no value.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control384
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''Control __BuildControl__control384.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control384(ByVal sender As System.Object, ByVal e As System.EventArgs)
                                
        ' Same cast contract as the literal handler: sender must be the hidden input this handler
        ' was attached to.
        Dim Target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender,System.Web.UI.HtmlControls.HtmlInputHidden)
        ' The container is the row's RepeaterItem, since the input lives in the item template.
        ' DataItem is the data-source row that the repeater is binding at that moment.
        Dim Container As System.Web.UI.WebControls.RepeaterItem = CType(Target.BindingContainer,System.Web.UI.WebControls.RepeaterItem)
        ' Whatever type the AutoTimeChange column holds, it is turned into text using the current
        ' culture of the request. DBNull or Nothing gives an empty string, and a missing column
        ' raises an error at bind time.
        Target.Value = System.Convert.ToString(Container.DataItem("AutoTimeChange"), System.Globalization.CultureInfo.CurrentCulture)
    
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control385.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control385() As System.Web.UI.HtmlControls.HtmlInputHidden

        ' Second per-row hidden input. It follows the same create, name and hook pattern as the
        ' one above, with a separate instance for each row.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden
        
        __ctrl.TemplateControl = Me
        __ctrl.Attributes("type") = "hidden"
        ' Row-scoped ID like the others, so every row has its own hdnQty under a distinct client
        ' id.
        __ctrl.ID = "hdnQty"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control385
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''Control __BuildControl__control385.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control385(ByVal sender As System.Object, ByVal e As System.EventArgs)
                                
        Dim Target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender,System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim Container As System.Web.UI.WebControls.RepeaterItem = CType(Target.BindingContainer,System.Web.UI.WebControls.RepeaterItem)
        ' Culture matters for fractional quantities. A qty of 2.5 becomes "2.5" under a culture
        ' with a dot decimal separator, but "2,5" under one that uses a comma. Any script or
        ' server code that parses hdnQty back has to expect the same culture.
        Target.Value = System.Convert.ToString(Container.DataItem("qty"), System.Globalization.CultureInfo.CurrentCulture)
    
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control386.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control386() As System.Web.UI.HtmlControls.HtmlInputHidden

        ' Per-row hidden input for the PDC_SLNO column. It is built fresh for each row like the
        ' others.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden
        
        __ctrl.TemplateControl = Me
        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hdnPdcSlno"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control386
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''Control __BuildControl__control386.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control386(ByVal sender As System.Object, ByVal e As System.EventArgs)
                                
        Dim Target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender,System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim Container As System.Web.UI.WebControls.RepeaterItem = CType(Target.BindingContainer,System.Web.UI.WebControls.RepeaterItem)
        ' For an integer column, Convert.ToString with the default format adds no group
        ' separators, so 1200 is stored as "1200" in every culture. A DBNull value still becomes
        ' an empty string.
        Target.Value = System.Convert.ToString(Container.DataItem("PDC_SLNO"), System.Globalization.CultureInfo.CurrentCulture)
    
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control387.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control387() As System.Web.UI.HtmlControls.HtmlInputHidden

        ' Per-row hidden input holding the row's Slno value.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden
        
        __ctrl.TemplateControl = Me
        __ctrl.Attributes("type") = "hidden"
        ' The ID mixes lower and upper case. Client lookups by id are case-sensitive in the
        ' browser, so any script must use hdnfreqItemSlno exactly.
        __ctrl.ID = "hdnfreqItemSlno"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control387
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''Control __BuildControl__control387.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control387(ByVal sender As System.Object, ByVal e As System.EventArgs)
                                
        Dim Target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender,System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim Container As System.Web.UI.WebControls.RepeaterItem = CType(Target.BindingContainer,System.Web.UI.WebControls.RepeaterItem)
        ' Rows are bound in data-source order. The nth rendered row therefore carries the Slno of
        ' the nth data row, which lets a row's hidden values be matched back to its source record.
        Target.Value = System.Convert.ToString(Container.DataItem("Slno"), System.Globalization.CultureInfo.CurrentCulture)
    
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control388.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control388() As System.Web.UI.HtmlControls.HtmlInputHidden

        ' Per-row hidden input for the Dosage column.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden
        
        __ctrl.TemplateControl = Me
        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hdnDosage"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control388
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''Control __BuildControl__control388.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control388(ByVal sender As System.Object, ByVal e As System.EventArgs)
                                
        Dim Target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender,System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim Container As System.Web.UI.WebControls.RepeaterItem = CType(Target.BindingContainer,System.Web.UI.WebControls.RepeaterItem)
        ' Dosage is converted with the current culture too. A fractional dosage has the same dot
        ' or comma decimal-separator dependence as qty.
        Target.Value = System.Convert.ToString(Container.DataItem("Dosage"), System.Globalization.CultureInfo.CurrentCulture)
    
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control389.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control389() As System.Web.UI.HtmlControls.HtmlInputHidden

        ' Per-row hidden input for the FreqTime column.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden
        
        __ctrl.TemplateControl = Me
        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hdnFreqTime"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control389
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''Control __BuildControl__control389.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control389(ByVal sender As System.Object, ByVal e As System.EventArgs)
                                
        Dim Target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender,System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim Container As System.Web.UI.WebControls.RepeaterItem = CType(Target.BindingContainer,System.Web.UI.WebControls.RepeaterItem)
        ' If FreqTime holds a date or time value, Convert.ToString renders it with the current
        ' culture's date and time patterns. The shape of the stored text can then differ from one
        ' culture to another.
        Target.Value = System.Convert.ToString(Container.DataItem("FreqTime"), System.Globalization.CultureInfo.CurrentCulture)
    
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control390.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control390() As System.Web.UI.HtmlControls.HtmlInputHidden

        ' Last per-row hidden input; it carries the Vsn_Order column.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden
        
        __ctrl.TemplateControl = Me
        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hdnVsnOrder"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control390
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''Control __BuildControl__control390.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control390(ByVal sender As System.Object, ByVal e As System.EventArgs)
                                
        Dim Target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender,System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim Container As System.Web.UI.WebControls.RepeaterItem = CType(Target.BindingContainer,System.Web.UI.WebControls.RepeaterItem)
        ' Each row gets its own Vsn_Order text, with DBNull becoming an empty string. The value
        ' exists only after the repeater has been data-bound.
        Target.Value = System.Convert.ToString(Container.DataItem("Vsn_Order"), System.Globalization.CultureInfo.CurrentCulture)
    
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control377.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control377(ByVal __ctrl as System.Web.UI.Control)

        ' Item template builder. The repeater calls it once for each item it creates and passes
        ' the new RepeaterItem as the control to fill, so everything added here belongs to a
        ' single row.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        
        ' Each item emits its own opening row and cell markup. The closing literal at the end of
        ' this method matches it, and the two must stay paired or every row produces unbalanced
        ' table markup.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" &Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    <tr>" &Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        <td>" &Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            "))
        
        ' Child order here is the render order within the row. The whitespace literals between
        ' controls only shape the emitted HTML text and do not affect behaviour.
        Dim __ctrl1 As System.Web.UI.Control = Me.__BuildControl__control378()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            "))
        
        Dim __ctrl2 As System.Web.UI.Control = Me.__BuildControl__control379()
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            "))
        
        Dim __ctrl3 As System.Web.UI.Control = Me.__BuildControl__control380()
        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            "))
        
        Dim __ctrl4 As System.Web.UI.Control = Me.__BuildControl__control381()
        __parser.AddParsedSubObject(__ctrl4)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            "))
        
        Dim __ctrl5 As System.Web.UI.Control = Me.__BuildControl__control382()
        __parser.AddParsedSubObject(__ctrl5)

        
        ' No whitespace literal separates the previous control, this one and the next hidden
        ' input, so they render directly next to each other.
        Dim __ctrl6 As System.Web.UI.Control = Me.__BuildControl__control383()
        __parser.AddParsedSubObject(__ctrl6)

        
        ' From here, seven hidden inputs each carry one column of the row: AutoTimeChange, qty,
        ' PDC_SLNO, Slno, Dosage, FreqTime and Vsn_Order. Their DataBinding handlers fill them
        ' when the repeater is bound.
        Dim __ctrl7 As System.Web.UI.Control = Me.__BuildControl__control384()
        __parser.AddParsedSubObject(__ctrl7)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            "))
        
        Dim __ctrl8 As System.Web.UI.Control = Me.__BuildControl__control385()
        __parser.AddParsedSubObject(__ctrl8)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            "))
        
        Dim __ctrl9 As System.Web.UI.Control = Me.__BuildControl__control386()
        __parser.AddParsedSubObject(__ctrl9)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            "))
        
        Dim __ctrl10 As System.Web.UI.Control = Me.__BuildControl__control387()
        __parser.AddParsedSubObject(__ctrl10)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            "))
        
        Dim __ctrl11 As System.Web.UI.Control = Me.__BuildControl__control388()
        __parser.AddParsedSubObject(__ctrl11)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            "))
        
        Dim __ctrl12 As System.Web.UI.Control = Me.__BuildControl__control389()
        __parser.AddParsedSubObject(__ctrl12)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                            "))
        
        Dim __ctrl13 As System.Web.UI.Control = Me.__BuildControl__control390()
        __parser.AddParsedSubObject(__ctrl13)

        ' Closes the cell and row opened at the top of this template, which completes one row of
        ' markup per data item.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                        </td>" &Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                    </tr>" &Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                "))
        
    End Sub
    
    '''<summary>
    '''Control rptSavedMultiFreq.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlrptSavedMultiFreq() As System.Web.UI.WebControls.Repeater

        ' Builds the repeater whose rows hold the per-row hidden values defined above.
        Dim __ctrl As New System.Web.UI.WebControls.Repeater
        
        ' The page field is assigned before the templates are attached, so page code can reach the
        ' repeater as soon as it has been created.
        Me.rptSavedMultiFreq = __ctrl
        __ctrl.TemplateControl = Me
        ' Both templates are stored as builders and not instantiated here. The repeater later
        ' calls control375 once for its header and control377 once for each data item as it
        ' creates its rows.
        __ctrl.HeaderTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control375))
        __ctrl.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control377))
        __ctrl.ID = "rptSavedMultiFreq"
        ' The repeater starts invisible. While Visible is False, the repeater and every row render
        ' nothing to the browser, so server code must set it to True before any row's hidden
        ' values appear in the page.
        __ctrl.Visible = False
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''Control __BuildControl__control344.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control344(ByVal __ctrl as System.Web.UI.Control)

        ' Content template of UpdatePanel4. Everything added here renders inside that panel and is
        ' redrawn whenever an asynchronous postback refreshes the panel.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "))
        
        ' Children are added in markup order, which is also the order in which they render inside
        ' the panel.
        Dim __ctrl1 As System.Web.UI.Control = Me.__BuildControlbtnClockImage()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                       "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "))
        
        Dim __ctrl2 As System.Web.UI.Control = Me.__BuildControlhdnChangeFreq()
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "))
        
        Dim __ctrl3 As System.Web.UI.Control = Me.__BuildControlhdnFocus()
        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("                     "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "))
        
        Dim __ctrl4 As System.Web.UI.Control = Me.__BuildControlbtnIVFluid()
        __parser.AddParsedSubObject(__ctrl4)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "))
        
        Dim __ctrl5 As System.Web.UI.Control = Me.__BuildControlhidfreqsubdetl()
        __parser.AddParsedSubObject(__ctrl5)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "))
        
        Dim __ctrl6 As System.Web.UI.Control = Me.__BuildControlbtnMultiFreqImage()
        __parser.AddParsedSubObject(__ctrl6)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "))
        
        Dim __ctrl7 As System.Web.UI.Control = Me.__BuildControlhidImageclick()
        __parser.AddParsedSubObject(__ctrl7)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "))
        
        ' Added just before the hidden wrapper below, so it renders in the visible part of the
        ' panel.
        Dim __ctrl8 As System.Web.UI.Control = Me.__BuildControldivDosageSetting()
        __parser.AddParsedSubObject(__ctrl8)

        ' Opens a div styled display:none. rptSavedFreq and rptSavedMultiFreq are placed inside
        ' it, so their markup can sit in the page for script to read while never being shown on
        ' screen, even after the repeaters are made visible.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        <div style=""display:none;"">" &Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "))
        
        Dim __ctrl9 As System.Web.UI.Control = Me.__BuildControlrptSavedFreq()
        __parser.AddParsedSubObject(__ctrl9)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            "))
        
        ' Placed after rptSavedFreq inside the same hidden div, so both repeaters share the
        ' invisible wrapper.
        Dim __ctrl10 As System.Web.UI.Control = Me.__BuildControlrptSavedMultiFreq()
        __parser.AddParsedSubObject(__ctrl10)

        ' Closes the hidden div opened before the two repeaters. Anything added after this would
        ' be visible again.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        </div>" &Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "))
        
    End Sub
    
    '''<summary>
    '''Control UpdatePanel4.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlUpdatePanel4() As System.Web.UI.UpdatePanel

        ' Builds the update panel that hosts the clock, frequency, IV fluid and dosage controls
        ' together with the hidden saved-frequency repeaters.
        Dim __ctrl As New System.Web.UI.UpdatePanel
        
        ' Field assigned first so page code can reference UpdatePanel4 before its content exists.
        Me.UpdatePanel4 = __ctrl
        ' The content is held as a builder. The UpdatePanel instantiates it when it creates its
        ' child controls, and that is when control344 runs and the controls inside are created.
        __ctrl.ContentTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control344))
        __ctrl.ID = "UpdatePanel4"
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''Control chkSendRequest.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlchkSendRequest() As System.Web.UI.HtmlControls.HtmlInputCheckBox

        ' Builds the send-request checkbox as a plain HTML input with a server-side handle.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputCheckBox
        
        Me.chkSendRequest = __ctrl
        __ctrl.Attributes("type") = "checkbox"
        __ctrl.Name = "chkSendRequest"
        __ctrl.ID = "chkSendRequest"
        ' display:none keeps the box out of sight, while the label that follows stays visible.
        __ctrl.Attributes("style") = "vertical-align: middle; display: none; margin-left: 20px;"
        ' The box starts checked and disabled, so the user cannot clear it. Browsers also do not
        ' submit the value of a disabled input with the form.
        __ctrl.Checked = True
        __ctrl.Disabled = True
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''Control lblSendRequest.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControllblSendRequest() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the visible caption shown beside the hidden checkbox.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        
        Me.lblSendRequest = __ctrl
        ' The for attribute holds the literal text chkSendRequest. Clicking the label targets the
        ' checkbox only while the checkbox's rendered client id is exactly that string.
        __ctrl.Attributes("for") = "chkSendRequest"
        __ctrl.ID = "lblSendRequest"
        __ctrl.Attributes("class") = "ShowFavorite"
        ' The coloured left border and padding make the caption stand out as a marker even though
        ' its checkbox is hidden.
        __ctrl.Attributes("style") = "color: rgb(236, 82, 22);border-left: 2px solid;padding: 3px;"
        
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            Send Request to Pharmacy"))
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''Control lblAllowDrugSchedule.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControllblAllowDrugSchedule() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds a label with no for attribute and no text of its own. As built here it shows only
        ' its styled border and padding.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        
        Me.lblAllowDrugSchedule = __ctrl
        __ctrl.Attributes("class") = "ShowFavorite"
        __ctrl.ID = "lblAllowDrugSchedule"
        __ctrl.Attributes("style") = "color: rgb(236, 82, 22);border-left: 2px solid;padding: 3px;"
        
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        
        ' Whitespace is its only content, so the label renders with no visible text at this point.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "))
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''Control lblcapPriority.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControllblcapPriority() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Plain caption placed just before the priority select.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        
        Me.lblcapPriority = __ctrl
        __ctrl.ID = "lblcapPriority"
        
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        Priority"))
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''Control __BuildControl__control391.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control391() As System.Web.UI.WebControls.ListItem

        ' Value equals Text, so the value posted for this option is the same word the user sees.
        Dim __ctrl As New System.Web.UI.WebControls.ListItem
        
        __ctrl.Value = "Low"
        __ctrl.Text = "Low"
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''Control __BuildControl__control392.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control392() As System.Web.UI.WebControls.ListItem

        ' Second and last priority option; like the first, its value matches its text.
        Dim __ctrl As New System.Web.UI.WebControls.ListItem
        
        __ctrl.Value = "High"
        __ctrl.Text = "High"
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''Control cmbPriority.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlcmbPriority() As System.Web.UI.HtmlControls.HtmlSelect

        ' Builds the priority select as an HTML control, so its selected value is posted with the
        ' form under the name cmbPriority.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlSelect
        
        Me.cmbPriority = __ctrl
        __ctrl.Name = "cmbPriority"
        __ctrl.ID = "cmbPriority"
        __ctrl.Attributes("title") = "Set Priority"
        __ctrl.Attributes("style") = "width: 56px; margin-left: 5px;"
        
        ' Low is added before High. With no option marked as selected, a browser shows and posts
        ' Low by default.
        Dim __ctrl1 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control391()
        
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        
        __parser.AddParsedSubObject(__ctrl1)
        
        Dim __ctrl2 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control392()
        __parser.AddParsedSubObject(__ctrl2)
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''Control divSendReq.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControldivSendReq() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the floating container that groups the send-request checkbox, its labels and the
        ' priority selector on one line.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        
        Me.divSendReq = __ctrl
        __ctrl.ID = "divSendReq"
        ' float:left lets the controls that follow wrap beside this block instead of below it.
        __ctrl.Attributes("style") = "float: left"
        
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "))
        
        ' Order inside the div is: checkbox, its caption, the schedule label, a non-breaking
        ' space, then the priority caption and the select.
        Dim __ctrl1 As System.Web.UI.Control = Me.__BuildControlchkSendRequest()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "))
        
        Dim __ctrl2 As System.Web.UI.Control = Me.__BuildControllblSendRequest()
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "))
        
        Dim __ctrl3 As System.Web.UI.Control = Me.__BuildControllblAllowDrugSchedule()
        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        &nbsp;"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "))
        
        Dim __ctrl4 As System.Web.UI.Control = Me.__BuildControllblcapPriority()
        __parser.AddParsedSubObject(__ctrl4)

        
        ' No whitespace literal separates the caption from the select, so they render next to each
        ' other. The select's own margin-left provides the gap.
        Dim __ctrl5 As System.Web.UI.Control = Me.__BuildControlcmbPriority()
        __parser.AddParsedSubObject(__ctrl5)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "))
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''Control lblcapPharmacy.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControllblcapPharmacy() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Caption for the pharmacy list; it is offset by a small left margin.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        
        Me.lblcapPharmacy = __ctrl
        __ctrl.ID = "lblcapPharmacy"
        __ctrl.Attributes("style") = "margin-left: 6px;"
        
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        Pharmacy"))
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''Control cmbPharmacy.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlcmbPharmacy() As System.Web.UI.WebControls.DropDownList

        ' Builds the pharmacy drop-down as a server list control. It starts with no items, so it
        ' is empty until items are added to it.
        Dim __ctrl As New System.Web.UI.WebControls.DropDownList
        
        Me.cmbPharmacy = __ctrl
        ' The page skin is applied before the attributes below, so the explicit values set
        ' afterwards take precedence over any skin values for the same properties.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Attributes set through IAttributeAccessor are stored as plain HTML attributes and
        ' rendered as given, not as typed list-control properties.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("name", "cmbPharmacy")
        __ctrl.ID = "cmbPharmacy"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Select Pharmacy")
        ' The width is given as a percentage, so the list resizes with its container.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 20%; margin-left: 5px;")
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''Control lblHeight.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControllblHeight() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Empty label with a left margin. It renders only whitespace as built here.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        
        Me.lblHeight = __ctrl
        __ctrl.ID = "lblHeight"
        __ctrl.Attributes("class") = "LabelClass"
        __ctrl.Attributes("style") = "margin-left: 40px;"
        
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "))
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''Control lblWeight.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControllblWeight() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Empty label sharing the LabelClass style with lblHeight. Its content is whitespace until
        ' text is set on it.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        
        Me.lblWeight = __ctrl
        __ctrl.ID = "lblWeight"
        __ctrl.Attributes("class") = "LabelClass"
        
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "))
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''Control lblShowHideMedicines.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControllblShowHideMedicines() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Clickable text styled with a pointer cursor and floated right. It carries no server
        ' event wiring here.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("label")
        
        Me.lblShowHideMedicines = __ctrl
        __ctrl.ID = "lblShowHideMedicines"
        __ctrl.Attributes("style") = "float: right; margin-top: 5px; color: black;cursor:pointer;"
        
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        Show Previous Medicines"))
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''Control divPrevMed.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControldivPrevMed() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Styled box holding the Previous Medicines caption. It is relatively positioned with a
        ' fixed width of 110px and rounded corners, including vendor-prefixed radius rules for
        ' older browsers.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        
        Me.divPrevMed = __ctrl
        __ctrl.ID = "divPrevMed"
        __ctrl.Attributes("style") = "padding: 6px; position: relative; width: 110px; background-color: rgb(17, 169, 228); font-weight: normal; border-radius: 3px; -webkit-border-radius: 3px; -moz-border-radius: 3px;"
        
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                    Previous Medicines"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                "))
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''Control lblDate.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControllblDate() As System.Web.UI.WebControls.Label

        ' Server label with the page skin applied and no text set, so it renders empty until its
        ' Text is assigned.
        Dim __ctrl As New System.Web.UI.WebControls.Label
        
        Me.lblDate = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "lblDate"
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''Control lblDescription.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControllblDescription() As System.Web.UI.WebControls.Label

        ' Same as lblDate: skinned, with no initial text.
        Dim __ctrl As New System.Web.UI.WebControls.Label
        
        Me.lblDescription = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "lblDescription"
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''Control btnOPPrescriptions.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlbtnOPPrescriptions() As System.Web.UI.HtmlControls.HtmlButton

        ' Builds the button for the last OP prescriptions.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlButton
        
        Me.btnOPPrescriptions = __ctrl
        ' type="button" means a click does not submit the form by itself.
        __ctrl.Attributes("type") = "button"
        __ctrl.Attributes("title") = "Last OP Prescriptions"
        __ctrl.ID = "btnOPPrescriptions"
        __ctrl.Attributes("class") = "NewButton"
        ' The button is 11% wide with nowrap, hidden overflow and text-overflow ellipsis. When the
        ' caption does not fit, it is cut off with an ellipsis instead of wrapping.
        __ctrl.Attributes("style") = "font-weight: 100; margin-top: 2px; line-height: 11px; margin-right: 3px;width: 11%; white-space: nowrap;text-overflow: ellipsis;overflow: hidden;"
        
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        
        ' Short caption text; the title attribute set above gives the full wording on hover.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                        Last OP Presc"))
        Return __ctrl
        
    End Function
End Class
End Namespace
