Namespace ASP
Partial Public Class emr_eyeexamwithrights_aspx
    Inherits Global.EMR_EyeExamWithRights

    ''' <summary>
    ''' Builds the free-text comment box, stores it in txtTonoComments so page code can read or fill
    ''' it, and returns it for the caller to place in the control tree. Each builder here that
    ''' assigns a page field follows the same order: create, assign the field, configure, return.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtTonoComments() As Global.System.Web.UI.HtmlControls.HtmlTextArea
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTextArea

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTextArea

        ' The field and the returned object are the same instance, so the attributes set below are
        ' visible through txtTonoComments as well.
        Me.txtTonoComments = __ctrl
        ' TemplateControl ties the control to this page as the template that owns it.
        __ctrl.TemplateControl = Me
        __ctrl.Name = "txtTonoComments"
        __ctrl.ID = "txtTonoComments"
        ' HtmlTextArea has no MaxLength property, so the 500-character limit goes out as a raw
        ' maxlength attribute. The browser enforces it while typing, and nothing here re-checks
        ' the length of the posted text.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("maxlength", "500")
        ' The percentage is relative to the containing element, so the box fills 85% of whatever
        ' cell or block the caller puts it in.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 85%;")

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds a single-line text box, published through txtContraSensOD, limited to 15 characters
    ''' and 70% of its container's width. Unlike the grid boxes further down it has no keypress
    ''' handler, so letters and symbols are not filtered on the client.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtContraSensOD() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        Me.txtContraSensOD = __ctrl
        __ctrl.TemplateControl = Me
        ' The type attribute is written explicitly so the rendered element is a plain text input.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtContraSensOD"
        __ctrl.ID = "txtContraSensOD"
        ' MaxLength renders as the maxlength attribute: with 15 characters typed, a 16th keystroke
        ' is refused by the browser, but a posted value is not re-checked here.
        __ctrl.MaxLength = 15
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 70%;")

        Return __ctrl
    End Function

    ''' <summary>
    ''' Same configuration as the box above (15-character limit, 70% width, no key filtering),
    ''' stored in txtContraSensOS.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtContraSensOS() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        Me.txtContraSensOS = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtContraSensOS"
        __ctrl.ID = "txtContraSensOS"
        __ctrl.MaxLength = 15
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 70%;")

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds a 15-character, 70%-wide text box stored in txtConfrontOD, configured like the two
    ''' boxes above.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtConfrontOD() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        Me.txtConfrontOD = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtConfrontOD"
        __ctrl.ID = "txtConfrontOD"
        __ctrl.MaxLength = 15
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 70%;")

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the 15-character text box stored in txtConfrontOS. Its ID differs from the one set in
    ''' the builder above, which keeps the two server controls distinct within the page's naming
    ''' container.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtConfrontOS() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        Me.txtConfrontOS = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtConfrontOD"
        __ctrl.ID = "txtConfrontOS"
        __ctrl.MaxLength = 15
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 70%;")

        Return __ctrl
    End Function

    ''' <summary>
    ''' Corner cell of the header row: a non-breaking space fills the spot above the row-label
    ''' column so the cell renders with height instead of collapsing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control72() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        ' LiteralControl text is written out without HTML encoding, so "&nbsp;" reaches the
        ' browser as an entity rather than as visible characters.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;"))

        Return __ctrl
    End Function

    ''' <summary>
    ''' Header caption for the first measurement column, centred so it sits over the centred inputs
    ''' in the two rows below.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control73() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.Align = "center"

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Schiotz's"))

        Return __ctrl
    End Function

    ''' <summary>
    ''' Header caption for the second column, which lines up over the SelcDuctRE and SelcDuctLE
    ''' drop-downs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control74() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.Align = "center"

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Duct"))

        Return __ctrl
    End Function

    ''' <summary>
    ''' Header caption for the third column, over txtCctRE and txtCctLE.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control75() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.Align = "center"

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("CCT"))

        Return __ctrl
    End Function

    ''' <summary>
    ''' Narrow trailing header cell; its fixed 15px width matches the spacer cells that close the RE
    ''' and LE rows, so all three rows keep five aligned columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control76() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.Align = "center"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 15px")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;"))

        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the header row's cell collection in display order: blank corner, three captions, then
    ''' the spacer. Add appends, so reordering these calls reorders the columns, and the RE and LE
    ''' rows would then need the same change to stay aligned.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control71(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' One local is reused for every cell; the collection keeps its own reference on each Add,
        ' so reassigning the local does not disturb cells already added.
        __ctrl1 = Me.__BuildControl__control72

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control73

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control74

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control75

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control76

        __ctrl.Add(__ctrl1)

    End Sub

    ''' <summary>
    ''' Creates the header row and lets the helper above populate its Cells. The row is returned
    ''' unattached and is added to the table by __BuildControl__control69.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control70() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow

        Me.__BuildControl__control71(__ctrl.Cells)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Row-label cell for the RE row. Every cell of this row carries class style1, while the LE
    ''' row's cells carry style2, so stylesheet rules can treat the two rows differently.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control79() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "style1")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("RE"))

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the first RE measurement box: at most 2 characters, 60% of its cell, and a keypress
    ''' handler. For example, with "18" already entered, a third keystroke is refused by the
    ''' browser.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtSchRE() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        Me.txtSchRE = __ctrl
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtSchRE"
        __ctrl.ID = "txtSchRE"
        __ctrl.MaxLength = 2
        ' The handler returns the result of NumbersOnly, and a false return from onkeypress
        ' cancels the keystroke in browsers, so that script decides which keys are accepted. The
        ' leading spaces in the value do not affect execution.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", "  return NumbersOnly(event)")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 60%;")

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds a hidden input that is placed right after txtSchRE in the same cell and exposed
    ''' through hdnSchRE. Apart from its type, only its ID is set, so it renders with no value until
    ''' something assigns one.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdnSchRE() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.hdnSchRE = __ctrl
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdnSchRE"

        Return __ctrl
    End Function

    ''' <summary>
    ''' First-column RE cell. Its children are added in this order, which is also the order they
    ''' render: whitespace, txtSchRE, whitespace, then hdnSchRE.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control80() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.Align = "center"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "style1")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        ' The whitespace literals only reproduce markup layout; browsers collapse each to at most
        ' one space between inline elements.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl1 = Me.__BuildControltxtSchRE

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl2 = Me.__BuildControlhdnSchRE

        __parser.AddParsedSubObject(__ctrl2)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Default option of SelcDuctRE, with value "0" and text "Select". Selected makes the list show
    ''' it until the user chooses, so reading the list before any choice yields "0".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control82() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "0"
        __ctrl.Selected = True
        __ctrl.Text = "Select"

        Return __ctrl
    End Function

    ''' <summary>
    ''' The remaining options carry values "1", "2" and "3" in the order built here. After
    ''' post-back, HtmlSelect.Value returns the chosen item's Value rather than its text, so editing
    ''' a value string changes what the page receives for that choice.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control83() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "1"
        __ctrl.Text = "Patient"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control84() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "2"
        __ctrl.Text = "Not Patient"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control85() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "3"
        __ctrl.Text = "Partially Patient"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the RE drop-down, stores it in SelcDuctRE, and fills it with four freshly built
    ''' ListItems. Each drop-down gets its own instances because Selected lives on the ListItem
    ''' object, so shared items would share selection state between the two lists.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSelcDuctRE() As Global.System.Web.UI.HtmlControls.HtmlSelect
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlSelect

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlSelect

        Me.SelcDuctRE = __ctrl
        __ctrl.ID = "SelcDuctRE"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "dropdownh")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 60%;")
        __ctrl.Name = "SelcDuctRE"

        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem

        __ctrl1 = Me.__BuildControl__control82

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        ' For an HtmlSelect, adding a ListItem through IParserAccessor appends it to Items in call
        ' order, so "Select" is first and is the option shown initially.
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem

        __ctrl2 = Me.__BuildControl__control83

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.WebControls.ListItem

        __ctrl3 = Me.__BuildControl__control84

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.ListItem

        __ctrl4 = Me.__BuildControl__control85

        __parser.AddParsedSubObject(__ctrl4)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Second-column RE cell: SelcDuctRE placed between two whitespace literals, centred under the
    ''' middle caption.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control81() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.Align = "center"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "style1")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                             "))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlSelect

        __ctrl1 = Me.__BuildControlSelcDuctRE

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))

        Return __ctrl
    End Function

    ''' <summary>
    ''' Third-column RE box: at most 3 characters, so "550" fits but a fourth digit cannot be typed.
    ''' It has the same NumbersOnly keypress filter and 60% width as txtSchRE.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtCctRE() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        Me.txtCctRE = __ctrl
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtCctRE"
        __ctrl.ID = "txtCctRE"
        __ctrl.MaxLength = 3
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event)")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 60%;")

        Return __ctrl
    End Function

    ''' <summary>
    ''' Third-column RE cell. It holds a leading whitespace literal and txtCctRE, with nothing added
    ''' after the input.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control86() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.Align = "center"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "style1")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl1 = Me.__BuildControltxtCctRE

        __parser.AddParsedSubObject(__ctrl1)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Trailing 15px spacer of the RE row, matching the header's last cell so this row also has
    ''' five columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control87() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.Align = "center"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "style1")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 15px")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;"))

        Return __ctrl
    End Function

    ''' <summary>
    ''' Appends the RE row's five cells in header-column order: label, txtSchRE with hdnSchRE,
    ''' SelcDuctRE, txtCctRE, spacer.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control78(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control79

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control80

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control81

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control86

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control87

        __ctrl.Add(__ctrl1)

    End Sub

    ''' <summary>
    ''' Creates the RE row and populates its Cells through __BuildControl__control78. Attaching the
    ''' row to the table is left to __BuildControl__control69.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control77() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow

        Me.__BuildControl__control78(__ctrl.Cells)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Row-label cell for the LE row, carrying class style2 like the other cells of that row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control90() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "style2")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("LE"))

        Return __ctrl
    End Function

    ''' <summary>
    ''' LE counterpart of txtSchRE, with a 2-character limit, the NumbersOnly keypress filter and
    ''' 60% width. The attributes are set in a different order than in the RE builder, which has no
    ''' effect on the rendered element.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtSchLE() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        Me.txtSchLE = __ctrl
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtSchLE"
        __ctrl.ID = "txtSchLE"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event)")
        __ctrl.MaxLength = 2
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 60%;")

        Return __ctrl
    End Function

    ''' <summary>
    ''' First-column LE cell: whitespace, txtSchLE, then a whitespace literal containing two line
    ''' breaks. Unlike the RE cell, no hidden input is added here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control91() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.Align = "center"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "style2")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl1 = Me.__BuildControltxtSchLE

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                               " & vbCrLf & "                                            "))

        Return __ctrl
    End Function

    ''' <summary>
    ''' Default "Select" option, value "0", preselected for SelcDuctLE. It mirrors the RE list's
    ''' first option but is a separate object.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control93() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "0"
        __ctrl.Selected = True
        __ctrl.Text = "Select"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Values "1", "2" and "3" follow with the same texts as in the RE list, so both drop-downs
    ''' return the same numbers for the same choices.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control94() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "1"
        __ctrl.Text = "Patient"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control95() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "2"
        __ctrl.Text = "Not Patient"

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control96() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "3"
        __ctrl.Text = "Partially Patient"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds SelcDuctLE, stored in its own field, and gives it four new options in the same order
    ''' as SelcDuctRE: "Select" first and preselected, then values 1 to 3.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSelcDuctLE() As Global.System.Web.UI.HtmlControls.HtmlSelect
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlSelect

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlSelect

        Me.SelcDuctLE = __ctrl
        __ctrl.ID = "SelcDuctLE"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "dropdownh")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 60%;")
        __ctrl.Name = "SelcDuctRE"

        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem

        __ctrl1 = Me.__BuildControl__control93

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem

        __ctrl2 = Me.__BuildControl__control94

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.WebControls.ListItem

        __ctrl3 = Me.__BuildControl__control95

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.ListItem

        __ctrl4 = Me.__BuildControl__control96

        __parser.AddParsedSubObject(__ctrl4)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Second-column LE cell holding SelcDuctLE between whitespace literals. The trailing literal
    ''' starts with a space, which renders as at most one space after the list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control92() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.Align = "center"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "style2")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlSelect

        __ctrl1 = Me.__BuildControlSelcDuctLE

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(" " & vbCrLf & "                                            "))

        Return __ctrl
    End Function

    ''' <summary>
    ''' Third-column LE box with a 3-character limit, the NumbersOnly filter and 60% width,
    ''' configured like txtCctRE.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtCctLE() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        Me.txtCctLE = __ctrl
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtCctLE"
        __ctrl.ID = "txtCctLE"
        __ctrl.MaxLength = 3
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 60%;")

        Return __ctrl
    End Function

    ''' <summary>
    ''' Third-column LE cell. Unlike its RE counterpart, it also adds a trailing whitespace literal
    ''' after the input, which only affects markup layout.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control97() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.Align = "center"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "style2")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl1 = Me.__BuildControltxtCctLE

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))

        Return __ctrl
    End Function

    ''' <summary>
    ''' 15px spacer closing the LE row, matching the last cells of the header and RE rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control98() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.Align = "center"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "style2")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 15px")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;"))

        Return __ctrl
    End Function

    ''' <summary>
    ''' Appends the LE row's five cells in the same column order as the header and RE rows. Keeping
    ''' the three sequences parallel is what keeps the grid's columns aligned.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control89(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control90

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control91

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control92

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control97

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control98

        __ctrl.Add(__ctrl1)

    End Sub

    ''' <summary>
    ''' Creates the LE row and populates its Cells through __BuildControl__control89.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control88() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow

        Me.__BuildControl__control89(__ctrl.Cells)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the three rows to the table as header, RE, LE. The table renders rows in collection
    ''' order, so this sequence fixes their vertical order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control69(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRowCollection)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl1 = Me.__BuildControl__control70

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control77

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control88

        __ctrl.Add(__ctrl1)

    End Sub

    ''' <summary>
    ''' Builds tableTonoMetry1, the full-width grid holding the header, RE and LE rows, stores it in
    ''' its field, and returns it to the caller for placement. A new table and new rows are built on
    ''' every call.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltableTonoMetry1() As Global.System.Web.UI.HtmlControls.HtmlTable
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTable

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTable

        Me.tableTonoMetry1 = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "HundredPerW")
        __ctrl.ID = "tableTonoMetry1"
        ' Zero padding and spacing remove the default gaps around cells, so the inputs' percentage
        ' widths are measured against the cell edges.
        __ctrl.CellPadding = 0
        __ctrl.CellSpacing = 0
        ' Width is given as an attribute, in the inline style and through a class. In browsers the
        ' inline style takes precedence over the width attribute.
        __ctrl.Width = "100%"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", " width: 100%;")

        ' The rows are attached after the table's own attributes are set, through the Rows
        ' collection, so the three row builders above run only as part of this call.
        Me.__BuildControl__control69(__ctrl.Rows)

        Return __ctrl
    End Function

    ''' <summary>
    ''' A cell whose only content is a non-breaking space, so it keeps a visible height when
    ''' rendered.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control102() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;"))

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds txtAConstplus: up to 6 characters at a quarter of the cell width, with no keypress
    ''' filter. A 6-character entry such as "118.40" fits exactly, and a seventh keystroke is
    ''' refused by the browser.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtAConstplus() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        Me.txtAConstplus = __ctrl
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtAConstplus"
        __ctrl.ID = "txtAConstplus"
        __ctrl.MaxLength = 6
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 25%;")

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds txtAConstPointVal: at most 2 characters with the NumbersOnly filter, styled
    ''' display:none so it is not visible as rendered. A form input hidden by style is still
    ''' submitted with the form.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtAConstPointVal() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        Me.txtAConstPointVal = __ctrl
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtAConstPointVal"
        __ctrl.ID = "txtAConstPointVal"
        __ctrl.MaxLength = 2
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event)")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 10%; display:none;")

        Return __ctrl
    End Function

    ''' <summary>
    ''' Centred cell showing the caption, then txtAConstplus, then txtAConstPointVal, in that render
    ''' order. Its inline styles make the second box invisible.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control103() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.Align = "center"

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        ' The caption and the following line break share one literal, so the label renders
        ' directly before the first box with only collapsed whitespace between them.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("A-Const +" & vbCrLf & "                                            "))

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl1 = Me.__BuildControltxtAConstplus

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(" " & vbCrLf & "                                            "))

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl2 = Me.__BuildControltxtAConstPointVal

        __parser.AddParsedSubObject(__ctrl2)

        ' The two trailing spaces collapse in HTML and add at most one space of width after the
        ' last input.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("  "))

        Return __ctrl
    End Function

End Class
End Namespace
