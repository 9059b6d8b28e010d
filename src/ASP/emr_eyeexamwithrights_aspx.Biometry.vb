Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class emr_eyeexamwithrights_aspx
    Inherits Global.EMR_EyeExamWithRights

    ''' <summary>
    ''' Builds the header cell for the right-eye column. It is a centered td whose only child is the
    ''' literal "RE". In every row below, the cell in the same position holds a right-eye input.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control104() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ' Passing "td" makes the cell render as a data cell rather than a "th" header cell, even
        ' though it labels a column.
        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Align = "center"

        ' The cast to IParserAccessor lets children be added the same way parsed markup would add
        ' them. For an HtmlTableCell, AddParsedSubObject puts the child into the cell's Controls,
        ' and children render in the order they were added.
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        ' LiteralControl writes its text without HTML encoding, so entities such as &nbsp; in
        ' these literals reach the browser unchanged.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("RE"))

        ' Assigning to the function name sets the return value, so the new cell goes back to the
        ' caller, which adds it to a row.
        __BuildControl__control104 = ctrl

    End Function

    ''' <summary>
    ''' Builds the header cell for the left-eye column, the same as the "RE" cell but with "LE".
    ''' Each data row puts its left-eye input cell in this fourth position so it lines up under this
    ''' label.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control105() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Align = "center"

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("LE"))

        __BuildControl__control105 = ctrl

    End Function

    ''' <summary>
    ''' Builds the narrow last cell of the header row. The inline width of 15px fixes its size, and
    ''' the single &amp;nbsp; gives it content. Unlike the spacers in the data rows, it has no
    ''' class.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control106() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Align = "center"

        ctrl.Attributes.Add("style", "width: 15px")

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;"))

        __BuildControl__control106 = ctrl

    End Function

    ''' <summary>
    ''' Fills the header row's cells. Cells render left to right in the order added, so these five
    ''' Add calls set the column layout every data row copies: the cells from control102 and
    ''' control103, then RE, then LE, then the spacer. If the order changes here but not in the row
    ''' builders below, the inputs end up under the wrong eye label.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control101(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = __BuildControl__control102

        __ctrl.Add(ctrl)

        ctrl = __BuildControl__control103

        __ctrl.Add(ctrl)

        ctrl = __BuildControl__control104

        __ctrl.Add(ctrl)

        ctrl = __BuildControl__control105

        __ctrl.Add(ctrl)

        ctrl = __BuildControl__control106

        __ctrl.Add(ctrl)

    End Sub

    ''' <summary>
    ''' Creates the header tr and lets control101 fill its Cells. The row is returned without being
    ''' attached, so the caller decides where it goes in the table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control100() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableRow

        ctrl = New System.Web.UI.HtmlControls.HtmlTableRow()

        __BuildControl__control101(ctrl.Cells)

        __BuildControl__control100 = ctrl

    End Function

    ''' <summary>
    ''' First cell of the row labelled [V]. It holds five non-breaking spaces under the style2 class
    ''' and no input. The later rows use an empty style2 cell in this position instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control109() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Attributes.Add("class", "style2")

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;"))

        __BuildControl__control109 = ctrl

    End Function

    ''' <summary>
    ''' Label cell for the [V] row. The spaces around [V] are sent as written, but the browser
    ''' collapses them when it renders the text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control110() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Align = "center"

        ctrl.Attributes.Add("class", "style1")

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" [V] "))

        __BuildControl__control110 = ctrl

    End Function

    ''' <summary>
    ''' Creates the right-eye [V] input and stores it in the page field txtREV, so page code can
    ''' read the posted Value through that field after postback. The caller nests the returned
    ''' control inside control111's cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtREV() As System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputText

        ctrl = New System.Web.UI.HtmlControls.HtmlInputText()

        ' The field and ctrl point to the same object, so the settings made after this assignment
        ' are visible through txtREV.
        Me.txtREV = ctrl

        ctrl.Attributes.Add("type", "text")

        ctrl.Name = "txtREV"

        ctrl.ID = "txtREV"

        ' MaxLength renders as maxlength="5", so the browser accepts at most five characters:
        ' "43.25" fits, "143.25" cannot be typed in full. The limit applies only in the browser,
        ' and posted values are not checked here.
        ctrl.MaxLength = 5

        ' The NumTxt class is shared by the [V], [H] and length inputs. Any styling or script
        ' keyed on this class reaches those six inputs but not the IOL power inputs, which omit
        ' the class.
        ctrl.Attributes.Add("class", "NumTxt")

        ctrl.Attributes.Add("style", "width: 60%;")

        __BuildControltxtREV = ctrl

    End Function

    ''' <summary>
    ''' Right-eye cell of the [V] row. Its children are a whitespace literal, the txtREV input, and
    ''' a " D" unit suffix separated from the box by two non-breaking spaces. The CR/LF and
    ''' indentation in these literals render as a single space in HTML.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control111() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Align = "center"

        ctrl.Attributes.Add("class", "style1")

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                             "))

        __parser.AddParsedSubObject(Me.__BuildControltxtREV)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" &nbsp;&nbsp; D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                              "))

        __BuildControl__control111 = ctrl

    End Function

    ''' <summary>
    ''' Creates the left-eye [V] input and stores it in txtLEV. It has the same five-character
    ''' limit, width and class as txtREV, so both eyes accept the same input.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtLEV() As System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputText

        ctrl = New System.Web.UI.HtmlControls.HtmlInputText()

        Me.txtLEV = ctrl

        ctrl.Attributes.Add("type", "text")

        ' HtmlInputControl ignores assignments to Name. The rendered name attribute is the
        ' control's UniqueID, built from the ID "txtLEV", so posted data and Request.Form lookups
        ' follow the ID, not this string.
        ctrl.Name = "txtCctRE"

        ctrl.ID = "txtLEV"

        ctrl.MaxLength = 5

        ctrl.Attributes.Add("class", "NumTxt")

        ctrl.Attributes.Add("style", "width: 60%;")

        __BuildControltxtLEV = ctrl

    End Function

    ''' <summary>
    ''' Left-eye cell of the [V] row, built like the right-eye cell. Its trailing literal ends right
    ''' after "D" with no line break, which changes nothing in the rendered page.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control112() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Align = "center"

        ctrl.Attributes.Add("class", "style1")

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))

        __parser.AddParsedSubObject(Me.__BuildControltxtLEV)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" &nbsp;&nbsp; D"))

        __BuildControl__control112 = ctrl

    End Function

    ''' <summary>
    ''' Last cell of the [V] row. Unlike the other data-row spacers, which use style2, it combines
    ''' the style1 class with the fixed 15px width.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control113() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Align = "center"

        ctrl.Attributes.Add("class", "style1")

        ctrl.Attributes.Add("style", "width: 15px")

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;"))

        __BuildControl__control113 = ctrl

    End Function

    ''' <summary>
    ''' Adds the [V] cells in header order: indent, label, RE input cell, LE input cell, spacer.
    ''' This keeps txtREV under "RE" and txtLEV under "LE".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control108(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = Me.__BuildControl__control109

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control110

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control111

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control112

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control113

        __ctrl.Add(ctrl)

    End Sub

    ''' <summary>
    ''' Creates the [V] tr and fills it through control108. The row is returned unattached for its
    ''' caller to place.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control107() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableRow

        ctrl = New System.Web.UI.HtmlControls.HtmlTableRow()

        Me.__BuildControl__control108(ctrl.Cells)

        __BuildControl__control107 = ctrl

    End Function

    ''' <summary>
    ''' First cell of the [H] row. It has the style2 class but no child controls, so it renders as
    ''' an empty td and keeps the [H] label in the second column.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control116() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Attributes.Add("class", "style2")

        __BuildControl__control116 = ctrl

    End Function

    ''' <summary>
    ''' Label cell for the [H] row. It is styled and aligned like the [V] label, so the two rows
    ''' line up.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control117() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Align = "center"

        ctrl.Attributes.Add("class", "style1")

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" [H] "))

        __BuildControl__control117 = ctrl

    End Function

    ''' <summary>
    ''' Creates the right-eye [H] input and stores it in txtREH. It has the five-character limit,
    ''' the NumTxt class and 60% width of its cell, like the [V] inputs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtREH() As System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputText

        ctrl = New System.Web.UI.HtmlControls.HtmlInputText()

        Me.txtREH = ctrl

        ctrl.Attributes.Add("type", "text")

        ctrl.Name = "txtREH"

        ctrl.ID = "txtREH"

        ctrl.MaxLength = 5

        ctrl.Attributes.Add("class", "NumTxt")

        ctrl.Attributes.Add("style", "width: 60%;")

        __BuildControltxtREH = ctrl

    End Function

    ''' <summary>
    ''' Right-eye cell of the [H] row. It wraps txtREH between a whitespace literal and the " D"
    ''' suffix, the same pattern as the [V] row, so the columns match.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control118() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Align = "center"

        ctrl.Attributes.Add("class", "style1")

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                             "))

        __parser.AddParsedSubObject(Me.__BuildControltxtREH)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" &nbsp;&nbsp; D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                              "))

        __BuildControl__control118 = ctrl

    End Function

    ''' <summary>
    ''' Creates the left-eye [H] input and stores it in txtLEH. Here Name and ID are both "txtLEH",
    ''' so the posted name matches either way.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtLEH() As System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputText

        ctrl = New System.Web.UI.HtmlControls.HtmlInputText()

        Me.txtLEH = ctrl

        ctrl.Attributes.Add("type", "text")

        ctrl.Name = "txtLEH"

        ctrl.ID = "txtLEH"

        ctrl.MaxLength = 5

        ctrl.Attributes.Add("class", "NumTxt")

        ctrl.Attributes.Add("style", "width: 60%;")

        __BuildControltxtLEH = ctrl

    End Function

    ''' <summary>
    ''' Left-eye cell of the [H] row. The suffix starts with two ordinary spaces, which the browser
    ''' collapses to one before the two non-breaking spaces.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control119() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Align = "center"

        ctrl.Attributes.Add("class", "style1")

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))

        __parser.AddParsedSubObject(Me.__BuildControltxtLEH)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("  &nbsp;&nbsp; D"))

        __BuildControl__control119 = ctrl

    End Function

    ''' <summary>
    ''' Last cell of the [H] row. It uses the style2 class with the 15px width and holds one
    ''' &amp;nbsp;.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control120() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Align = "center"

        ctrl.Attributes.Add("class", "style2")

        ctrl.Attributes.Add("style", "width: 15px")

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;"))

        __BuildControl__control120 = ctrl

    End Function

    ''' <summary>
    ''' Adds the [H] cells in the header's column order so txtREH sits under "RE" and txtLEH under
    ''' "LE".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control115(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = Me.__BuildControl__control116

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control117

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control118

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control119

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control120

        __ctrl.Add(ctrl)

    End Sub

    ''' <summary>
    ''' Creates the [H] tr and fills it through control115.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control114() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableRow

        ctrl = New System.Web.UI.HtmlControls.HtmlTableRow()

        Me.__BuildControl__control115(ctrl.Cells)

        __BuildControl__control114 = ctrl

    End Function

    ''' <summary>
    ''' Empty first cell of the length row. It keeps the label in the second column, like the other
    ''' data rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control123() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Attributes.Add("class", "style2")

        __BuildControl__control123 = ctrl

    End Function

    ''' <summary>
    ''' Label cell for the length row. The text is sent exactly as written, with the surrounding
    ''' spaces collapsed by the browser.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control124() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Align = "center"

        ctrl.Attributes.Add("class", "style1")

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" Axil Length "))

        __BuildControl__control124 = ctrl

    End Function

    ''' <summary>
    ''' Creates the right-eye length input and stores it in txtALRE. With MaxLength 5, a value with
    ''' two decimals such as "23.45" fits exactly.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtALRE() As System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputText

        ctrl = New System.Web.UI.HtmlControls.HtmlInputText()

        Me.txtALRE = ctrl

        ctrl.Attributes.Add("type", "text")

        ctrl.Name = "txtALRE"

        ctrl.ID = "txtALRE"

        ctrl.MaxLength = 5

        ctrl.Attributes.Add("class", "NumTxt")

        ctrl.Attributes.Add("style", "width: 60%;")

        __BuildControltxtALRE = ctrl

    End Function

    ''' <summary>
    ''' Right-eye cell of the length row. Its unit suffix is "MM" after a single non-breaking space,
    ''' where the dioptre cells use two before "D".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control125() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Align = "center"

        ctrl.Attributes.Add("class", "style1")

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                             "))

        __parser.AddParsedSubObject(Me.__BuildControltxtALRE)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" &nbsp; MM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                              "))

        __BuildControl__control125 = ctrl

    End Function

    ''' <summary>
    ''' Creates the left-eye length input and stores it in txtALLE, with the same limit and class as
    ''' txtALRE.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtALLE() As System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputText

        ctrl = New System.Web.UI.HtmlControls.HtmlInputText()

        Me.txtALLE = ctrl

        ctrl.Attributes.Add("type", "text")

        ctrl.Name = "txtALLE"

        ctrl.ID = "txtALLE"

        ctrl.MaxLength = 5

        ctrl.Attributes.Add("class", "NumTxt")

        ctrl.Attributes.Add("style", "width: 60%;")

        __BuildControltxtALLE = ctrl

    End Function

    ''' <summary>
    ''' Left-eye cell of the length row. It wraps txtALLE with the same "MM" suffix as the right-eye
    ''' cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control126() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Align = "center"

        ctrl.Attributes.Add("class", "style1")

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))

        __parser.AddParsedSubObject(Me.__BuildControltxtALLE)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" &nbsp; MM"))

        __BuildControl__control126 = ctrl

    End Function

    ''' <summary>
    ''' Last cell of the length row: style2, 15px wide, one &amp;nbsp;.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control127() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Align = "center"

        ctrl.Attributes.Add("class", "style2")

        ctrl.Attributes.Add("style", "width: 15px")

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;"))

        __BuildControl__control127 = ctrl

    End Function

    ''' <summary>
    ''' Adds the length-row cells in header order so the two length inputs fall under the RE and LE
    ''' labels.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control122(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = Me.__BuildControl__control123

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control124

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control125

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control126

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control127

        __ctrl.Add(ctrl)

    End Sub

    ''' <summary>
    ''' Creates the length tr and fills it through control122.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control121() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableRow

        ctrl = New System.Web.UI.HtmlControls.HtmlTableRow()

        Me.__BuildControl__control122(ctrl.Cells)

        __BuildControl__control121 = ctrl

    End Function

    ''' <summary>
    ''' Empty first cell of the "Pc IOL Power" row. It has only the style2 class.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control130() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Attributes.Add("class", "style2")

        __BuildControl__control130 = ctrl

    End Function

    ''' <summary>
    ''' Label cell for the "Pc IOL Power" row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control131() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Align = "center"

        ctrl.Attributes.Add("class", "style1")

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" Pc IOL Power "))

        __BuildControl__control131 = ctrl

    End Function

    ''' <summary>
    ''' Creates the right-eye input for this row and stores it in txtPIOLPRE. MaxLength is 6 instead
    ''' of 5, so a signed two-decimal value such as "+21.50" fits. It has no NumTxt class, so it is
    ''' styled only by the inline width.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtPIOLPRE() As System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputText

        ctrl = New System.Web.UI.HtmlControls.HtmlInputText()

        Me.txtPIOLPRE = ctrl

        ctrl.Attributes.Add("type", "text")

        ctrl.Name = "txtPIOLPRE"

        ctrl.ID = "txtPIOLPRE"

        ctrl.MaxLength = 6

        ctrl.Attributes.Add("style", "width: 60%;")

        __BuildControltxtPIOLPRE = ctrl

    End Function

    ''' <summary>
    ''' Right-eye cell for txtPIOLPRE. The leading literal has two CR/LF runs, which still render as
    ''' one space. The suffix starts directly with the non-breaking spaces before "D".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control132() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Align = "center"

        ctrl.Attributes.Add("class", "style1")

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                              " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                             "))

        __parser.AddParsedSubObject(Me.__BuildControltxtPIOLPRE)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;&nbsp; D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                              "))

        __BuildControl__control132 = ctrl

    End Function

    ''' <summary>
    ''' Creates the left-eye input for this row and stores it in txtPIOLPLE, with the same
    ''' six-character limit and no NumTxt class.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtPIOLPLE() As System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputText

        ctrl = New System.Web.UI.HtmlControls.HtmlInputText()

        Me.txtPIOLPLE = ctrl

        ctrl.Attributes.Add("type", "text")

        ctrl.Name = "txtPIOLPLE"

        ctrl.ID = "txtPIOLPLE"

        ctrl.MaxLength = 6

        ctrl.Attributes.Add("style", "width: 60%;")

        __BuildControltxtPIOLPLE = ctrl

    End Function

    ''' <summary>
    ''' Left-eye cell wrapping txtPIOLPLE with the same "D" suffix as the right-eye cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control133() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Align = "center"

        ctrl.Attributes.Add("class", "style1")

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "))

        __parser.AddParsedSubObject(Me.__BuildControltxtPIOLPLE)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;&nbsp; D"))

        __BuildControl__control133 = ctrl

    End Function

    ''' <summary>
    ''' Last cell of the "Pc IOL Power" row: style2, 15px wide, one &amp;nbsp;.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control134() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Align = "center"

        ctrl.Attributes.Add("class", "style2")

        ctrl.Attributes.Add("style", "width: 15px")

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;"))

        __BuildControl__control134 = ctrl

    End Function

    ''' <summary>
    ''' Adds this row's cells in the header's column order so the right-eye and left-eye inputs stay
    ''' under RE and LE.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control129(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = Me.__BuildControl__control130

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control131

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control132

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control133

        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control134

        __ctrl.Add(ctrl)

    End Sub

    ''' <summary>
    ''' Creates the "Pc IOL Power" tr and fills it through control129.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control128() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableRow

        ctrl = New System.Web.UI.HtmlControls.HtmlTableRow()

        Me.__BuildControl__control129(ctrl.Cells)

        __BuildControl__control128 = ctrl

    End Function

    ''' <summary>
    ''' Empty style2 first cell of the "A/c IOL Power" row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control137() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Attributes.Add("class", "style2")

        __BuildControl__control137 = ctrl

    End Function

    ''' <summary>
    ''' Label cell for the "A/c IOL Power" row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control138() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Align = "center"

        ctrl.Attributes.Add("class", "style1")

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" A/c IOL Power "))

        __BuildControl__control138 = ctrl

    End Function

    ''' <summary>
    ''' Creates the right-eye input for the "A/c IOL Power" row and stores it in txtAIolPRE. Like
    ''' the other IOL power inputs, it allows six characters and has no NumTxt class.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtAIolPRE() As System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputText

        ctrl = New System.Web.UI.HtmlControls.HtmlInputText()

        Me.txtAIolPRE = ctrl

        ctrl.Attributes.Add("type", "text")

        ' HtmlInputControl does nothing with this Name assignment. The field posts under the name
        ' taken from the ID "txtAIolPRE", so that is the key to look up on postback.
        ctrl.Name = "txtCctLE"

        ctrl.ID = "txtAIolPRE"

        ctrl.MaxLength = 6

        ctrl.Attributes.Add("style", "width: 60%;")

        __BuildControltxtAIolPRE = ctrl

    End Function

    ''' <summary>
    ''' Right-eye cell of the "A/c IOL Power" row. It wraps txtAIolPRE between a whitespace literal
    ''' and the "&amp;nbsp;&amp;nbsp; D" suffix, matching the layout of the "Pc IOL Power" right-eye
    ''' cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control139() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ctrl.Align = "center"

        ctrl.Attributes.Add("class", "style1")

        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                             "))

        __parser.AddParsedSubObject(Me.__BuildControltxtAIolPRE)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;&nbsp; D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                              "))

        __BuildControl__control139 = ctrl

    End Function

End Class
End Namespace
