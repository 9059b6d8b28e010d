Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class emr_eyeexamwithrights_aspx
    Inherits Global.EMR_EyeExamWithRights

    ''' <summary>
    ''' Builds the server control tree for one tab of an eye-exam page. The tab is a hidden div
    ''' holding an UpdatePanel, and the panel's template lays out two bordered tables side by side:
    ''' one with OS and other rows of number inputs, hidden fields and axis text boxes, and one with
    ''' OD/OS IOP NCT text boxes followed by an mmHg unit. Each builder creates one control, sets
    ''' its attributes, stores it in the matching page field when there is one, and returns it.
    ''' Parent builders call their child builders and attach the results in sequence, so the order
    ''' of calls fixes the render order. The tables are built only when the UpdatePanel instantiates
    ''' its template. divPrevData and btnLoad are built on their own, and both are hidden by inline
    ''' style.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtcylarmR() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        ' The field is assigned before the control is returned, so page code reaches the same
        ' instance that the cell adds as a child and can read its Value after a postback.
        hdntxtcylarmR = hidden
        ' The attribute is set through IAttributeAccessor, so it is written into the rendered tag
        ' as given rather than through a typed property.
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdntxtcylarmR"
        Return hidden
    End Function

    ''' <summary>
    ''' Builds a centered style1 cell that holds plain-markup number input markup followed by the
    ''' hdntxtcylarmR hidden server control.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control173() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style1")
        Dim parser As IParserAccessor = cell
        ' This input is literal markup, not a server control, so no page field refers to it. The
        ' browser posts it under its name attribute "txtcylasrmR", not its id. Its min and max
        ' bound the browser's spinner and validation to -30..30, so a typed 31 is flagged as out
        ' of range.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            <input type=""number"" name=""txtcylasrmR"" id=""txtcylarmR"" maxlength=""5"" min=""-30"" max=""30"" />" & vbCrLf & "                                            "))
        ' The hidden field is added after the literal, so it renders directly after the number
        ' input inside the same cell.
        Dim hidden As HtmlInputHidden = __BuildControlhdntxtcylarmR()
        parser.AddParsedSubObject(hidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        Return cell
    End Function

    ''' <summary>
    ''' Builds the txtaxisarmR text box used in the fourth column of its row. The same instance is
    ''' stored in the page field and returned.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaxisarmR() As HtmlInputText
        Dim input As New HtmlInputText()
        txtaxisarmR = input
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtaxisarmR"
        input.ID = "txtaxisarmR"
        ' MaxLength 3 stops typing after three characters. For example, "180" fits but a fourth
        ' digit is refused by the browser.
        input.MaxLength = 3
        ' The handler returns whatever NumbersOnly returns, and a false return from an inline
        ' keypress handler cancels that keystroke in the browser.
        CType(input, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        CType(input, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        Return input
    End Function

    ''' <summary>
    ''' Wraps the axis text box in a centered style1 cell. The whitespace literals on either side
    ''' only affect the rendered markup layout.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control174() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style1")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Dim input As HtmlInputText = __BuildControltxtaxisarmR()
        parser.AddParsedSubObject(input)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        Return cell
    End Function

    ''' <summary>
    ''' A narrow 15px trailing cell. It holds a non-breaking space so that it has content and keeps
    ''' its width when rendered.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control175() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style1")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 15px")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            &nbsp;" & vbCrLf & "                                        "))
        Return cell
    End Function

    ''' <summary>
    ''' Appends five cells in order, which gives the row's column order: __BuildControl__control171,
    ''' __BuildControl__control172, the cylinder cell, the axis cell, then the spacer. The OS row
    ''' below also has five cells, so the columns line up.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control170(ByVal cells As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control171()
        cells.Add(cell1)
        Dim cell2 As HtmlTableCell = __BuildControl__control172()
        cells.Add(cell2)
        Dim cell3 As HtmlTableCell = __BuildControl__control173()
        cells.Add(cell3)
        Dim cell4 As HtmlTableCell = __BuildControl__control174()
        cells.Add(cell4)
        Dim cell5 As HtmlTableCell = __BuildControl__control175()
        cells.Add(cell5)
    End Sub

    ''' <summary>
    ''' The row's own Cells collection is passed in, so the helper fills this row directly and
    ''' nothing needs copying afterwards.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control169() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control170(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' OS label cell for the second data row of tblarm. Its cells use class style2, while the row
    ''' above uses style1.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control178() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "style2")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            OS" & vbCrLf & "                                        "))
        Return cell
    End Function

    ''' <summary>
    ''' Builds the hdntxtspharmL hidden field. It is stored in its page field before it is placed in
    ''' the OS row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtspharmL() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hdntxtspharmL = hidden
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdntxtspharmL"
        Return hidden
    End Function

    ''' <summary>
    ''' Builds a centered style2 cell with the literal number input txtspharmL, followed by its
    ''' hidden server field.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control179() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style2")
        Dim parser As IParserAccessor = cell
        ' Like the other literal inputs, it posts under its name attribute and is constrained by
        ' the browser to -30..30.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            <input type=""number"" name=""txtspharmL"" id=""txtspharmL"" maxlength=""5"" min=""-30"" max=""30"" />" & vbCrLf & "                                            "))
        Dim hidden As HtmlInputHidden = __BuildControlhdntxtspharmL()
        parser.AddParsedSubObject(hidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        Return cell
    End Function

    ''' <summary>
    ''' Builds the hdntxtcylarmL hidden field that follows the OS cylinder number input.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtcylarmL() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hdntxtcylarmL = hidden
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdntxtcylarmL"
        Return hidden
    End Function

    ''' <summary>
    ''' Builds the OS cylinder cell. Here the literal input's name and id are both "txtcylarmL".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control180() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style2")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            <input type=""number"" name=""txtcylarmL"" id=""txtcylarmL"" maxlength=""5"" min=""-30"" max=""30"" />" & vbCrLf & "                                            "))
        ' The hidden field must be built before it is added, so the page field hdntxtcylarmL is
        ' already set when the cell takes ownership of it.
        Dim hidden As HtmlInputHidden = __BuildControlhdntxtcylarmL()
        parser.AddParsedSubObject(hidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        Return cell
    End Function

    ''' <summary>
    ''' Builds the OS axis text box. It has the same three-character cap and NumbersOnly keypress
    ''' filter as txtaxisarmR.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaxisarmL() As HtmlInputText
        Dim input As New HtmlInputText()
        txtaxisarmL = input
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtaxisarmL"
        input.ID = "txtaxisarmL"
        input.MaxLength = 3
        CType(input, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        CType(input, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        Return input
    End Function

    ''' <summary>
    ''' Centered style2 cell wrapping txtaxisarmL, in the fourth column of the OS row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control181() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style2")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Dim input As HtmlInputText = __BuildControltxtaxisarmL()
        parser.AddParsedSubObject(input)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        Return cell
    End Function

    ''' <summary>
    ''' 15px non-breaking-space spacer that closes the OS row, matching the spacer cell of the row
    ''' above.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control182() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style2")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 15px")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            &nbsp;" & vbCrLf & "                                        "))
        Return cell
    End Function

    ''' <summary>
    ''' Adds the OS row's five cells in column order: label, sphere, cylinder, axis, spacer.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control177(ByVal cells As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control178()
        cells.Add(cell1)
        Dim cell2 As HtmlTableCell = __BuildControl__control179()
        cells.Add(cell2)
        Dim cell3 As HtmlTableCell = __BuildControl__control180()
        cells.Add(cell3)
        Dim cell4 As HtmlTableCell = __BuildControl__control181()
        cells.Add(cell4)
        Dim cell5 As HtmlTableCell = __BuildControl__control182()
        cells.Add(cell5)
    End Sub

    ''' <summary>
    ''' Creates the OS row of tblarm and hands its Cells collection to the cell builder.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control176() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control177(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Adds three rows in order: the row from __BuildControl__control161 first, then the row with
    ''' the cylinder and axis inputs, then the OS row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control160(ByVal rows As HtmlTableRowCollection)
        Dim row1 As HtmlTableRow = __BuildControl__control161()
        rows.Add(row1)
        Dim row2 As HtmlTableRow = __BuildControl__control169()
        rows.Add(row2)
        Dim row3 As HtmlTableRow = __BuildControl__control176()
        rows.Add(row3)
    End Sub

    ''' <summary>
    ''' Builds tblarm, stores it in its page field and fills its Rows collection last, after all of
    ''' the table's own attributes are set.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltblarm() As HtmlTable
        Dim table As New HtmlTable()
        tblarm = table
        ' TemplateControl is set to this page, so the table resolves template-relative behaviour
        ' against the page that built it.
        table.TemplateControl = Me
        CType(table, IAttributeAccessor).SetAttribute("class", "HundredPerW")
        table.ID = "tblarm"
        table.CellPadding = 0
        table.CellSpacing = 0
        table.Width = "100%"
        ' Because this goes through SetAttribute, the inline style is rendered alongside the Width
        ' property, and both give 100%.
        CType(table, IAttributeAccessor).SetAttribute("style", "border-style: solid; border-width: thin; width: 100%;")
        __BuildControl__control160(table.Rows)
        Return table
    End Function

    ''' <summary>
    ''' Label cell for IOP and NCT. RowSpan 2 makes it fill the first column of both tbliop rows.
    ''' For that reason the first row supplies five cells and the second only four: the OS label
    ''' then lands in the second column under OD.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control186() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "style16")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 60px")
        cell.RowSpan = 2
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            &nbsp;&nbsp;IOP<br />" & vbCrLf & "                                            &nbsp; NCT" & vbCrLf & "                                        "))
        Return cell
    End Function

    ''' <summary>
    ''' OD label cell in the second column of the first tbliop row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control187() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            OD" & vbCrLf & "                                        "))
        Return cell
    End Function

    ''' <summary>
    ''' Builds the OD NCT text box. Its ID is txtNCTR, and that is the field page code uses to reach
    ''' it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtNCTR() As HtmlInputText
        Dim input As New HtmlInputText()
        txtNCTR = input
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtcylpowerR15"
        input.ID = "txtNCTR"
        input.MaxLength = 5
        ' The handler returns whatever numDotOnly returns. A false return cancels the key, and
        ' MaxLength 5 caps the length, so for example "18.50" fits but a sixth character does not.
        CType(input, IAttributeAccessor).SetAttribute("onkeypress", " return numDotOnly(event)")
        CType(input, IAttributeAccessor).SetAttribute("class", "iop1")
        Return input
    End Function

    ''' <summary>
    ''' The mmHg unit is a literal added after the text box, so it renders right beside the value
    ''' inside the same cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control188() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Dim input As HtmlInputText = __BuildControltxtNCTR()
        parser.AddParsedSubObject(input)
        parser.AddParsedSubObject(New LiteralControl("mmHg" & vbCrLf & "                                        "))
        Return cell
    End Function

    ''' <summary>
    ''' Builds ddlNCTR as a plain text box with class iop. It has no keypress handler, so any
    ''' characters up to the five-character cap can be typed.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlNCTR() As HtmlInputText
        Dim input As New HtmlInputText()
        ddlNCTR = input
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "ddlNCTR"
        input.ID = "ddlNCTR"
        input.MaxLength = 5
        CType(input, IAttributeAccessor).SetAttribute("class", "iop")
        Return input
    End Function

    ''' <summary>
    ''' Cell holding ddlNCTR in the fourth column of the first tbliop row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control189() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Dim input As HtmlInputText = __BuildControlddlNCTR()
        parser.AddParsedSubObject(input)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        Return cell
    End Function

    ''' <summary>
    ''' 5px spacer cell that closes the first tbliop row. Its non-breaking space keeps it from
    ''' collapsing.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control190() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 5px")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            &nbsp;" & vbCrLf & "                                        "))
        Return cell
    End Function

    ''' <summary>
    ''' Adds five cells in column order: the two-row IOP/NCT label, OD, the txtNCTR cell, the
    ''' ddlNCTR cell, then the spacer.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control185(ByVal cells As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control186()
        cells.Add(cell1)
        Dim cell2 As HtmlTableCell = __BuildControl__control187()
        cells.Add(cell2)
        Dim cell3 As HtmlTableCell = __BuildControl__control188()
        cells.Add(cell3)
        Dim cell4 As HtmlTableCell = __BuildControl__control189()
        cells.Add(cell4)
        Dim cell5 As HtmlTableCell = __BuildControl__control190()
        cells.Add(cell5)
    End Sub

    ''' <summary>
    ''' Creates the first tbliop row and lets the helper fill its Cells collection.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control184() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control185(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' OS label cell. Because of the label's row span above, it falls in the second column of the
    ''' second row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control193() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            OS" & vbCrLf & "                                        "))
        Return cell
    End Function

    ''' <summary>
    ''' Builds the OS NCT text box txtNCTL. It is configured like txtNCTR, with the same
    ''' five-character cap and numDotOnly filter.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtNCTL() As HtmlInputText
        Dim input As New HtmlInputText()
        txtNCTL = input
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtcylpowerR16"
        input.ID = "txtNCTL"
        input.MaxLength = 5
        CType(input, IAttributeAccessor).SetAttribute("onkeypress", " return numDotOnly(event)")
        CType(input, IAttributeAccessor).SetAttribute("class", "iop1")
        Return input
    End Function

    ''' <summary>
    ''' Cell with txtNCTL followed by the literal mmHg unit.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control194() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Dim input As HtmlInputText = __BuildControltxtNCTL()
        parser.AddParsedSubObject(input)
        parser.AddParsedSubObject(New LiteralControl("mmHg" & vbCrLf & "                                        "))
        Return cell
    End Function

    ''' <summary>
    ''' Builds ddlNCTL as an unfiltered five-character text box with class iop, mirroring ddlNCTR.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlNCTL() As HtmlInputText
        Dim input As New HtmlInputText()
        ddlNCTL = input
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "ddlNCTL"
        input.ID = "ddlNCTL"
        input.MaxLength = 5
        CType(input, IAttributeAccessor).SetAttribute("class", "iop")
        Return input
    End Function

    ''' <summary>
    ''' Cell holding ddlNCTL, lined up under the ddlNCTR cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control195() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Dim input As HtmlInputText = __BuildControlddlNCTL()
        parser.AddParsedSubObject(input)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        Return cell
    End Function

    ''' <summary>
    ''' 5px non-breaking-space spacer that ends the OS row of tbliop.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control196() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 5px")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            &nbsp;" & vbCrLf & "                                        "))
        Return cell
    End Function

    ''' <summary>
    ''' Adds only four cells, because the first column of this row is already taken by the
    ''' row-spanning label. A fifth cell here would push the row one column past the row above.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control192(ByVal cells As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control193()
        cells.Add(cell1)
        Dim cell2 As HtmlTableCell = __BuildControl__control194()
        cells.Add(cell2)
        Dim cell3 As HtmlTableCell = __BuildControl__control195()
        cells.Add(cell3)
        Dim cell4 As HtmlTableCell = __BuildControl__control196()
        cells.Add(cell4)
    End Sub

    ''' <summary>
    ''' Creates the second tbliop row and fills its cells.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control191() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control192(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Adds the OD row before the OS row. The label's RowSpan relies on this order, because it
    ''' belongs to the first row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control183(ByVal rows As HtmlTableRowCollection)
        Dim row1 As HtmlTableRow = __BuildControl__control184()
        rows.Add(row1)
        Dim row2 As HtmlTableRow = __BuildControl__control191()
        rows.Add(row2)
    End Sub

    ''' <summary>
    ''' Builds tbliop, stores it in its page field and adds its two rows after its attributes are
    ''' set.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltbliop() As HtmlTable
        Dim table As New HtmlTable()
        tbliop = table
        table.TemplateControl = Me
        CType(table, IAttributeAccessor).SetAttribute("class", "HundredPerW")
        table.CellPadding = 0
        table.CellSpacing = 0
        ' The line break and spaces inside this style value are whitespace between CSS
        ' declarations, so the rendered style is still read as border style, border width and an
        ' 84px height.
        CType(table, IAttributeAccessor).SetAttribute("style", "border-style: solid;" & vbCrLf & "                                    border-width: thin; height: 84px")
        table.ID = "tbliop"
        __BuildControl__control183(table.Rows)
        Return table
    End Function

    ''' <summary>
    ''' Template body for UpdatePanel2. It writes an outer literal table with two cells: tblarm in
    ''' the 55% cell and tbliop in the other. The outer table's opening and closing tags are split
    ''' across the literals around the two server tables, so those literals must stay balanced if
    ''' either table is moved.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control159(ByVal container As Control)
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    " & vbCrLf & "                    <table class=""HundredPerW"" width=""98%"">" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td style=""width: 55%;"">" & vbCrLf & "                                "))
        Dim armTable As HtmlTable = __BuildControltblarm()
        parser.AddParsedSubObject(armTable)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td>" & vbCrLf & "                                "))
        Dim iopTable As HtmlTable = __BuildControltbliop()
        parser.AddParsedSubObject(iopTable)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                    " & vbCrLf & "                "))
    End Sub

    ''' <summary>
    ''' Builds UpdatePanel2. Its content is not built here but through a template that calls
    ''' __BuildControl__control159 when the panel instantiates it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlUpdatePanel2() As UpdatePanel
        Dim panel As New UpdatePanel()
        UpdatePanel2 = panel
        panel.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control159))
        panel.ID = "UpdatePanel2"
        ' In Conditional mode, the panel refreshes its content during an asynchronous postback
        ' only when one of its triggers fires or Update is called on it. Other partial postbacks
        ' leave its markup as it was.
        panel.UpdateMode = UpdatePanelUpdateMode.Conditional
        Return panel
    End Function

    ''' <summary>
    ''' Builds the tab2 div, stores it in its page field and places UpdatePanel2 between whitespace
    ''' literals as its only server child.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltab2() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        tab2 = div
        div.ID = "tab2"
        ' display:none means this tab renders but stays invisible until something changes its
        ' style.
        CType(div, IAttributeAccessor).SetAttribute("style", "min-height: 380px; width: 98%; display: none;" & vbCrLf & "            margin-top: 21px; margin-left: 18px;")
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            " & vbCrLf & "            "))
        Dim panel As UpdatePanel = __BuildControlUpdatePanel2()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "   " & vbCrLf & "          " & vbCrLf & vbCrLf & "        "))
        Return div
    End Function

    ''' <summary>
    ''' Builds divPrevData as a hidden div whose only child is a whitespace literal, so it renders
    ''' with no visible content.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControldivPrevData() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        divPrevData = div
        div.ID = "divPrevData"
        CType(div, IAttributeAccessor).SetAttribute("style", "display:none;")
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    " & vbCrLf & "        "))
        Return div
    End Function

    ''' <summary>
    ''' Builds btnLoad with the caption "View Previous" and class NewButton, and stores it in its
    ''' page field.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnLoad() As HtmlInputButton
        Dim button As New HtmlInputButton()
        btnLoad = button
        ' type "button" renders an input that does not submit the form by itself when clicked.
        CType(button, IAttributeAccessor).SetAttribute("type", "button")
        button.ID = "btnLoad"
        button.Value = "View Previous"
        CType(button, IAttributeAccessor).SetAttribute("class", "NewButton")
        ' The inline style hides the button from the start. Width and height only take effect once
        ' the display value is changed.
        CType(button, IAttributeAccessor).SetAttribute("style", "width:100px; height:30px;display:none;")
        Return button
    End Function
End Class
End Namespace
