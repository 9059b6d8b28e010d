Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class emr_eyeexamwithrights_aspx
    Inherits Global.EMR_EyeExamWithRights

    ''' <summary>
    ''' Fills the OS row of the ARM table with five cells: the OS label, the left hdntxtspharmL11
    ''' and hdntxtcylarmL11 cells, the left axis cell and a 15px spacer. Five is enough because the
    ''' ARM label in the heading row has RowSpan 3 and already fills this row's first column. A
    ''' sixth cell would push the row one column past the OD row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control283(ByVal __ctrl As HtmlTableCellCollection)
        ' Cells go in the same order as the heading row's SPH, CYL and Axis cells, so each value
        ' sits under its heading. Changing the order of these calls misaligns the columns.
        Dim cell1 As HtmlTableCell = __BuildControl__control284()
        __ctrl.Add(cell1)
        Dim cell2 As HtmlTableCell = __BuildControl__control285()
        __ctrl.Add(cell2)
        Dim cell3 As HtmlTableCell = __BuildControl__control286()
        __ctrl.Add(cell3)
        Dim cell4 As HtmlTableCell = __BuildControl__control287()
        __ctrl.Add(cell4)
        Dim cell5 As HtmlTableCell = __BuildControl__control288()
        __ctrl.Add(cell5)
    End Sub

    ''' <summary>
    ''' Wraps the OS cell list in a new row. The cells are filled before the row is returned, so the
    ''' caller always adds a finished row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control282() As HtmlTableRow
        Dim result As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control283(row.Cells)
        result = row
        Return result
    End Function

    ''' <summary>
    ''' Adds the ARM table's three rows in display order: heading, OD, OS. The ARM label's RowSpan 3
    ''' counts down from the heading row, so it covers exactly these three. Putting another row
    ''' between them would move where the span ends and leave the OS row one cell short.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control266(ByVal __ctrl As HtmlTableRowCollection)
        Dim row1 As HtmlTableRow = __BuildControl__control267()
        __ctrl.Add(row1)
        Dim row2 As HtmlTableRow = __BuildControl__control275()
        __ctrl.Add(row2)
        Dim row3 As HtmlTableRow = __BuildControl__control282()
        __ctrl.Add(row3)
    End Sub

    ''' <summary>
    ''' Builds the ARM table. Page code can reach it through tblarm1 only after this builder has
    ''' run; until then the field is Nothing.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltblarm1() As HtmlTable
        Dim result As HtmlTable
        Dim table As New HtmlTable()
        tblarm1 = table
        table.TemplateControl = Me
        DirectCast(table, IAttributeAccessor).SetAttribute("class", "HundredPerW")
        table.ID = "tblarm1"
        ' Zero padding and spacing let the thin outer border sit flush against the cells, with no
        ' gap between neighbouring cells.
        table.CellPadding = 0
        table.CellSpacing = 0
        ' Here the Width value and the inline style width are both 100%, so the browser gets one
        ' consistent width for this table.
        table.Width = "100%"
        DirectCast(table, IAttributeAccessor).SetAttribute("style", "border-style: solid; border-width: thin; width: 100%;")
        ' The rows are built last, after the table's own attributes are set, so the returned table
        ' carries its whole row tree.
        __BuildControl__control266(table.Rows)
        result = table
        Return result
    End Function

    ''' <summary>
    ''' The IOP/NCT label cell. Its RowSpan 2 stretches it over the OD and OS rows and fills column
    ''' 1 of both. That is why the OD row adds five cells and the OS row only four.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control292() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "style16")
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "width: 60px")
        cell.RowSpan = 2
        Dim parser As IParserAccessor = cell
        ' The br splits the label into two lines, IOP above NCT, and the non-breaking spaces
        ' indent each line inside the 60px cell.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        &nbsp;&nbsp;IOP<br />" & vbCrLf & "                                                        &nbsp; NCT" & vbCrLf & "                                                    "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' The OD label for the first reading row. It has no RowSpan, so each eye's reading stays on
    ''' its own row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control293() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        OD" & vbCrLf & "                                                    "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Builds the right-eye text box and stores it in txtNCTR11, so page code can read the posted
    ''' value after this builder has run.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtNCTR11() As HtmlInputText
        Dim result As HtmlInputText
        Dim input As New HtmlInputText()
        txtNCTR11 = input
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtcylpowerR1511"
        input.ID = "txtNCTR11"
        ' MaxLength 5 limits typing in the browser to five characters. For example, "21.50" fills
        ' the box exactly and a sixth key is refused.
        input.MaxLength = 5
        ' Because the handler returns the result of numDotOnly, a false result cancels the
        ' keystroke. Keys it lets through still count against the five-character limit.
        DirectCast(input, IAttributeAccessor).SetAttribute("onkeypress", " return numDotOnly(event)")
        DirectCast(input, IAttributeAccessor).SetAttribute("class", "iop1")
        result = input
        Return result
    End Function

    ''' <summary>
    ''' The cell holding txtNCTR11. The whitespace literal comes first, then the box, then "mmHg",
    ''' so the unit renders right after the input. Adding the input after the unit literal would put
    ''' the unit in front of the box.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control294() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim input As HtmlInputText
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        input = __BuildControltxtNCTR11()
        parser.AddParsedSubObject(input)
        parser.AddParsedSubObject(New LiteralControl("mmHg" & vbCrLf & "                                                    "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Builds the second right-eye box in this row and stores it in ddlNCTR11. It is a plain text
    ''' input with the same five-character cap as txtNCTR11. It has no keypress handler, so any
    ''' character can be typed up to that cap.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlNCTR11() As HtmlInputText
        Dim result As HtmlInputText
        Dim input As New HtmlInputText()
        ddlNCTR11 = input
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "ddlNCTR11"
        input.ID = "ddlNCTR11"
        input.MaxLength = 5
        ' Class iop here, against iop1 on the NCT box, lets the stylesheet style the two boxes in
        ' the row differently.
        DirectCast(input, IAttributeAccessor).SetAttribute("class", "iop")
        result = input
        Return result
    End Function

    ''' <summary>
    ''' The cell for ddlNCTR11. Unlike the NCT cell, it has no unit text after the input, only
    ''' whitespace.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control295() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim input As HtmlInputText
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        input = __BuildControlddlNCTR11()
        parser.AddParsedSubObject(input)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' The 5px spacer that closes the OD row. The non-breaking space gives the cell content, so it
    ''' still renders and holds its width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control296() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "width: 5px")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        &nbsp;" & vbCrLf & "                                                    "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Builds the OD row's five cells in this order: the two-row IOP/NCT label, the OD label, the
    ''' NCT box cell, the ddlNCTR11 cell and the spacer. The spanned label must come first, because
    ''' it reserves column 1 of the OS row below.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control291(ByVal __ctrl As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control292()
        __ctrl.Add(cell1)
        Dim cell2 As HtmlTableCell = __BuildControl__control293()
        __ctrl.Add(cell2)
        Dim cell3 As HtmlTableCell = __BuildControl__control294()
        __ctrl.Add(cell3)
        Dim cell4 As HtmlTableCell = __BuildControl__control295()
        __ctrl.Add(cell4)
        Dim cell5 As HtmlTableCell = __BuildControl__control296()
        __ctrl.Add(cell5)
    End Sub

    ''' <summary>
    ''' Wraps the OD cells in a row, filled before it is returned.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control290() As HtmlTableRow
        Dim result As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control291(row.Cells)
        result = row
        Return result
    End Function

    ''' <summary>
    ''' The OS label. It lands in column 2 of its row because the IOP/NCT label above still fills
    ''' column 1.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control299() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        OS" & vbCrLf & "                                                    "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' The left-eye NCT box, stored in txtNCTL11. It keeps the same rules as the right box: at most
    ''' five characters, and a keystroke is cancelled whenever numDotOnly returns false.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtNCTL11() As HtmlInputText
        Dim result As HtmlInputText
        Dim input As New HtmlInputText()
        txtNCTL11 = input
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtcylpowerR1611"
        input.ID = "txtNCTL11"
        input.MaxLength = 5
        DirectCast(input, IAttributeAccessor).SetAttribute("onkeypress", " return numDotOnly(event)")
        DirectCast(input, IAttributeAccessor).SetAttribute("class", "iop1")
        result = input
        Return result
    End Function

    ''' <summary>
    ''' The left NCT cell. Like the right one, it puts the mmHg literal directly after the box.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control300() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim input As HtmlInputText
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        input = __BuildControltxtNCTL11()
        parser.AddParsedSubObject(input)
        parser.AddParsedSubObject(New LiteralControl("mmHg" & vbCrLf & "                                                    "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' The left counterpart of ddlNCTR11, stored in ddlNCTL11. It is a plain text input with a
    ''' five-character cap and no keypress filter.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlNCTL11() As HtmlInputText
        Dim result As HtmlInputText
        Dim input As New HtmlInputText()
        ddlNCTL11 = input
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "ddlNCTL11"
        input.ID = "ddlNCTL11"
        input.MaxLength = 5
        DirectCast(input, IAttributeAccessor).SetAttribute("class", "iop")
        result = input
        Return result
    End Function

    ''' <summary>
    ''' The cell for ddlNCTL11. It has whitespace on both sides of the input and no unit text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control301() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim input As HtmlInputText
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        input = __BuildControlddlNCTL11()
        parser.AddParsedSubObject(input)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' The spacer that closes the OS row. It matches the OD row's 5px spacer, so the last column
    ''' keeps one width in both rows.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control302() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "width: 5px")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        &nbsp;" & vbCrLf & "                                                    "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Four cells for the OS row: OS label, NCT box cell, ddlNCTL11 cell and spacer. Together with
    ''' the spanned IOP/NCT label in column 1, they fill columns 2 to 5 and match the OD row's five.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control298(ByVal __ctrl As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control299()
        __ctrl.Add(cell1)
        Dim cell2 As HtmlTableCell = __BuildControl__control300()
        __ctrl.Add(cell2)
        Dim cell3 As HtmlTableCell = __BuildControl__control301()
        __ctrl.Add(cell3)
        Dim cell4 As HtmlTableCell = __BuildControl__control302()
        __ctrl.Add(cell4)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control297() As HtmlTableRow
        Dim result As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control298(row.Cells)
        result = row
        Return result
    End Function

    ''' <summary>
    ''' The OD row must be added before the OS row. The IOP/NCT label's RowSpan 2 starts in the OD
    ''' row. With the rows swapped, the four-cell OS row would come first, one column short, and the
    ''' span would reach into the row below the table's readings.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control289(ByVal __ctrl As HtmlTableRowCollection)
        Dim row1 As HtmlTableRow = __BuildControl__control290()
        __ctrl.Add(row1)
        Dim row2 As HtmlTableRow = __BuildControl__control297()
        __ctrl.Add(row2)
    End Sub

    ''' <summary>
    ''' Builds the IOP table and stores it in tbliop11. Unlike the ARM table, it sets no Width
    ''' value. Its size comes from the HundredPerW class and the inline style, which also fixes its
    ''' height at 84px.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltbliop11() As HtmlTable
        Dim result As HtmlTable
        Dim table As New HtmlTable()
        tbliop11 = table
        table.TemplateControl = Me
        DirectCast(table, IAttributeAccessor).SetAttribute("class", "HundredPerW")
        table.CellPadding = 0
        table.CellSpacing = 0
        DirectCast(table, IAttributeAccessor).SetAttribute("style", "border-style: solid;" & vbCrLf & "                                                border-width: thin; height: 84px")
        table.ID = "tbliop11"
        __BuildControl__control289(table.Rows)
        result = table
        Return result
    End Function

    ''' <summary>
    ''' Builds a hidden input and stores it in hdntxtsphPowerR. The input is returned without a
    ''' parent, so it renders only where the caller places it. TemplateControl ties it to this page,
    ''' as on the tables.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtsphPowerR() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hdntxtsphPowerR = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdntxtsphPowerR"
        result = hidden
        Return result
    End Function

    ''' <summary>
    ''' The same pattern for hdntxtcylpowerR. The field refers to this input only once the builder
    ''' has run.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtcylpowerR() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hdntxtcylpowerR = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdntxtcylpowerR"
        result = hidden
        Return result
    End Function

    ''' <summary>
    ''' Builds the right axis text box and stores it in txtaxispowerR. MaxLength 3 and the
    ''' NumbersOnly handler work together: a key is typed only when NumbersOnly does not return
    ''' false, and never beyond three characters in total. The 50px inline width keeps the box
    ''' narrow next to the drop-downs.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaxispowerR() As HtmlInputText
        Dim result As HtmlInputText
        Dim input As New HtmlInputText()
        txtaxispowerR = input
        input.TemplateControl = Me
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtaxispowerR"
        input.ID = "txtaxispowerR"
        input.MaxLength = 3
        DirectCast(input, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        DirectCast(input, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        result = input
        Return result
    End Function

    ''' <summary>
    ''' Builds the drop-down stored in ddlvisionpowerR. This builder adds no items, so the list
    ''' stays empty until something else fills it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionpowerR() As DropDownList
        Dim result As DropDownList
        Dim list As New DropDownList()
        ddlvisionpowerR = list
        list.TemplateControl = Me
        ' ApplyStyleSheetSkin runs before the ID and the other properties are set, so any value
        ' assigned after it overrides the same value from the page's stylesheet theme skin.
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ddlvisionpowerR"
        ' With AutoPostBack False, changing the selection does not submit the form. The chosen
        ' value reaches the server only with the next postback.
        list.AutoPostBack = False
        DirectCast(list, IAttributeAccessor).SetAttribute("class", "dropdownh")
        result = list
        Return result
    End Function

    ''' <summary>
    ''' A hidden input for hdntxtaddPGPR, built the same way as the other hidden fields and stored
    ''' before it is returned.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtaddPGPR() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hdntxtaddPGPR = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdntxtaddPGPR"
        result = hidden
        Return result
    End Function

    ''' <summary>
    ''' ddladdPGPR gets the same setup as ddlvisionpowerR: skin applied first, no automatic postback
    ''' and the dropdownh class.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddladdPGPR() As DropDownList
        Dim result As DropDownList
        Dim list As New DropDownList()
        ddladdPGPR = list
        list.TemplateControl = Me
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ddladdPGPR"
        list.AutoPostBack = False
        DirectCast(list, IAttributeAccessor).SetAttribute("class", "dropdownh")
        result = list
        Return result
    End Function

    ''' <summary>
    ''' The left-side hidden field hdntxtsphpowerL, built like its right-side counterpart.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtsphpowerL() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hdntxtsphpowerL = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdntxtsphpowerL"
        result = hidden
        Return result
    End Function

    ''' <summary>
    ''' The left-side hidden field hdntxtcylpowerL, built like hdntxtcylpowerR.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtcylpowerL() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hdntxtcylpowerL = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdntxtcylpowerL"
        result = hidden
        Return result
    End Function

    ''' <summary>
    ''' The left axis box, stored in txtaxispowerL. It keeps the three-character cap and the
    ''' NumbersOnly keypress rule of the right box, so both sides accept the same input.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaxispowerL() As HtmlInputText
        Dim result As HtmlInputText
        Dim input As New HtmlInputText()
        txtaxispowerL = input
        input.TemplateControl = Me
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtaxispowerL"
        input.ID = "txtaxispowerL"
        input.MaxLength = 3
        DirectCast(input, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        DirectCast(input, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        result = input
        Return result
    End Function

    ''' <summary>
    ''' ddlvisionpowerL mirrors ddlvisionpowerR. It starts with no items and does not post back on
    ''' change.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionpowerL() As DropDownList
        Dim result As DropDownList
        Dim list As New DropDownList()
        ddlvisionpowerL = list
        list.TemplateControl = Me
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ddlvisionpowerL"
        list.AutoPostBack = False
        DirectCast(list, IAttributeAccessor).SetAttribute("class", "dropdownh")
        result = list
        Return result
    End Function

    ''' <summary>
    ''' The hidden field hdntxtaddPGPL, the left counterpart of hdntxtaddPGPR.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtaddPGPL() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hdntxtaddPGPL = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdntxtaddPGPL"
        result = hidden
        Return result
    End Function

    ''' <summary>
    ''' ddladdPGPL mirrors ddladdPGPR, with the same skin order, postback setting and class.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddladdPGPL() As DropDownList
        Dim result As DropDownList
        Dim list As New DropDownList()
        ddladdPGPL = list
        list.TemplateControl = Me
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ddladdPGPL"
        list.AutoPostBack = False
        DirectCast(list, IAttributeAccessor).SetAttribute("class", "dropdownh")
        result = list
        Return result
    End Function

    ''' <summary>
    ''' ddlvisionaidedsphR is sized through the Width property instead of a CSS class.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionaidedsphR() As DropDownList
        Dim result As DropDownList
        Dim list As New DropDownList()
        ddlvisionaidedsphR = list
        list.TemplateControl = Me
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ddlvisionaidedsphR"
        list.AutoPostBack = False
        ' The R suffix makes 86.0 a Double for the Unit constructor. With UnitType.Percentage, the
        ' list renders 86% as wide as its container.
        Dim width As Unit = New Unit(86.0R, UnitType.Percentage)
        list.Width = width
        result = list
        Return result
    End Function

    ''' <summary>
    ''' ddlvisionaidedcylR takes the same 86% width, so the two lists line up in width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionaidedcylR() As DropDownList
        Dim result As DropDownList
        Dim list As New DropDownList()
        ddlvisionaidedcylR = list
        list.TemplateControl = Me
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ddlvisionaidedcylR"
        list.AutoPostBack = False
        Dim width As Unit = New Unit(86.0R, UnitType.Percentage)
        list.Width = width
        result = list
        Return result
    End Function

    ''' <summary>
    ''' ddlvisionaidedPHR sets no Width. Its size comes from the dropdownuav class.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionaidedPHR() As DropDownList
        Dim result As DropDownList
        Dim list As New DropDownList()
        ddlvisionaidedPHR = list
        list.TemplateControl = Me
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ddlvisionaidedPHR"
        list.AutoPostBack = False
        ' The dropdownuav class is shared with ddlvisionaidedPHL, so both lists get the same
        ' styling.
        DirectCast(list, IAttributeAccessor).SetAttribute("class", "dropdownuav")
        result = list
        Return result
    End Function

    ''' <summary>
    ''' ddlvisionaidedsphL is the left counterpart, also at 86% width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionaidedsphL() As DropDownList
        Dim result As DropDownList
        Dim list As New DropDownList()
        ddlvisionaidedsphL = list
        list.TemplateControl = Me
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ddlvisionaidedsphL"
        list.AutoPostBack = False
        Dim width As Unit = New Unit(86.0R, UnitType.Percentage)
        list.Width = width
        result = list
        Return result
    End Function

    ''' <summary>
    ''' ddlvisionaidedcylL is at 86% width, like the other three lists sized by percentage.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionaidedcylL() As DropDownList
        Dim result As DropDownList
        Dim list As New DropDownList()
        ddlvisionaidedcylL = list
        list.TemplateControl = Me
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ddlvisionaidedcylL"
        list.AutoPostBack = False
        Dim width As Unit = New Unit(86.0R, UnitType.Percentage)
        list.Width = width
        result = list
        Return result
    End Function

    ''' <summary>
    ''' ddlvisionaidedPHL, like ddlvisionaidedPHR, takes its size from the dropdownuav class.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionaidedPHL() As DropDownList
        Dim result As DropDownList
        Dim list As New DropDownList()
        ddlvisionaidedPHL = list
        list.TemplateControl = Me
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ddlvisionaidedPHL"
        list.AutoPostBack = False
        DirectCast(list, IAttributeAccessor).SetAttribute("class", "dropdownuav")
        result = list
        Return result
    End Function

    ''' <summary>
    ''' The hidden field hdntxtsphAccR, stored before it is returned, like the power hidden fields.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtsphAccR() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hdntxtsphAccR = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdntxtsphAccR"
        result = hidden
        Return result
    End Function

    ''' <summary>
    ''' The hidden field hdntxtcylAccR, built the same way.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtcylAccR() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hdntxtcylAccR = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdntxtcylAccR"
        result = hidden
        Return result
    End Function

    ''' <summary>
    ''' Builds the axis box stored in txtaxisSCR. It keeps the three-character cap and 50px width.
    ''' It has no onkeypress handler, so, unlike txtaxispowerR, any three characters can be typed.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaxisSCR() As HtmlInputText
        Dim result As HtmlInputText
        Dim input As New HtmlInputText()
        txtaxisSCR = input
        input.TemplateControl = Me
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtaxispowerR0"
        input.ID = "txtaxisSCR"
        input.MaxLength = 3
        DirectCast(input, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        result = input
        Return result
    End Function

    ''' <summary>
    ''' ddlvisionSCR gets the standard drop-down setup: skin applied before the properties are set,
    ''' no automatic postback and the dropdownh class. It has no items of its own here.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionSCR() As DropDownList
        Dim result As DropDownList
        Dim list As New DropDownList()
        ddlvisionSCR = list
        list.TemplateControl = Me
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ddlvisionSCR"
        list.AutoPostBack = False
        DirectCast(list, IAttributeAccessor).SetAttribute("class", "dropdownh")
        result = list
        Return result
    End Function
End Class
End Namespace
