Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports System.Web.Security

Namespace ASP
Partial Public Class emr_eyeexamwithrights_aspx
    Inherits Global.EMR_EyeExamWithRights

    ''' <summary>
    ''' Builds part of a page's control tree in code: the lower rows of a bordered exam table inside
    ''' the hidden div tab5, and the first rows of a "Wet Retinoscopy" grid. Control runs top-down:
    ''' __BuildControltab5 makes the div and adds UpdatePanel5, whose template calls
    ''' __BuildControl__control8 to add the table from __BuildControl__control9, which gets its rows
    ''' from __BuildControl__control10; each row builder fills its cells through a cell-list method,
    ''' down to leaf methods that create text areas and hidden inputs. Each leaf stores its new
    ''' control in a page field before returning it, and those fields are the state the rest of the
    ''' page class shares with this code. Children are attached in call order, and that order is the
    ''' rendered HTML order, so moving a call moves the element.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtFundasDilatedR() As HtmlTextArea
        Dim result As HtmlTextArea
        Dim textArea As HtmlTextArea = New HtmlTextArea()
        ' Assigning the field first is what lets other page code read txtFundasDilatedR.Value
        ' after a postback; without it the field would never refer to the rendered control.
        txtFundasDilatedR = textArea
        ' Posted text is matched back to this control through the name rendered from its ID, so
        ' changing the ID stops the text from being restored on postback and breaks any lookup by
        ' this ID.
        textArea.ID = "txtFundasDilatedR"
        ' SetAttribute writes class as a raw attribute; every text area built in this file uses
        ' style21, so changing that stylesheet rule restyles all of them together.
        CType(textArea, IAttributeAccessor).SetAttribute("class", "style21")
        result = textArea
        Return result
    End Function

    ''' <summary>
    ''' Third cell of the row assembled by __BuildControl__control32: a 42%-wide cell holding only
    ''' the txtFundasDilatedR text area between two whitespace literals.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width:42%;")
        Dim textArea As HtmlTextArea
        ' AddParsedSubObject appends children in call order, the same way the page parser would
        ' for markup, so the sequence literal, text area, literal is exactly the order they
        ' render.
        Dim parser As IParserAccessor = cell
        ' The whitespace literals only reproduce the markup's indentation; removing them changes
        ' the HTML's spacing but not the form's behaviour.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                              "))
        textArea = __BuildControltxtFundasDilatedR()
        parser.AddParsedSubObject(textArea)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                           " & vbCrLf & "                                        "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Fills one row's cells left to right; the call order is the column order, so the cell from
    ''' __BuildControl__control35 holding txtFundasDilatedR always lands in the third column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control32(ByVal cells As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control33()
        cells.Add(cell1)
        Dim cell2 As HtmlTableCell = __BuildControl__control34()
        cells.Add(cell2)
        Dim cell3 As HtmlTableCell = __BuildControl__control35()
        cells.Add(cell3)
    End Sub

    ''' <summary>
    ''' Row wrapper: creates an empty row and passes row.Cells to the cell-list method, so the cells
    ''' are added straight into the row's own collection; this becomes the fifth row of the table.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As HtmlTableRow
        Dim result As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        __BuildControl__control32(row.Cells)
        result = row
        Return result
    End Function

    ''' <summary>
    ''' Label cell for the "FUNDAS EXAMINATION(UNDILATED)" row, 20% wide and left aligned; it holds
    ''' only literal markup, so no page field or server control comes from it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width:20%;text-align:left;")
        CType(cell, IAttributeAccessor).SetAttribute("class", "style16")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            " & vbCrLf & "                                             <span style=""margin-left:2%;"">FUNDAS EXAMINATION(UNDILATED)</span>  " & vbCrLf & "                                        "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' The field and the ID both use the spelling txtFudasUnDilatedL, unlike txtFundasUnDilatedR
    ''' below, so any code that reaches this control by field or by ID must use this exact spelling.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtFudasUnDilatedL() As HtmlTextArea
        Dim result As HtmlTextArea
        Dim textArea As HtmlTextArea = New HtmlTextArea()
        txtFudasUnDilatedL = textArea
        textArea.ID = "txtFudasUnDilatedL"
        CType(textArea, IAttributeAccessor).SetAttribute("class", "style21")
        result = textArea
        Return result
    End Function

    ''' <summary>
    ''' Second column of the undilated row: a 42%-wide cell wrapping the txtFudasUnDilatedL text
    ''' area.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width:42%;")
        Dim textArea As HtmlTextArea
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                              "))
        textArea = __BuildControltxtFudasUnDilatedL()
        parser.AddParsedSubObject(textArea)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                         " & vbCrLf & "                                        "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Creates the R text area of the undilated row and records it in txtFundasUnDilatedR, with an
    ''' ID of the same spelling.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtFundasUnDilatedR() As HtmlTextArea
        Dim result As HtmlTextArea
        Dim textArea As HtmlTextArea = New HtmlTextArea()
        txtFundasUnDilatedR = textArea
        textArea.ID = "txtFundasUnDilatedR"
        CType(textArea, IAttributeAccessor).SetAttribute("class", "style21")
        result = textArea
        Return result
    End Function

    ''' <summary>
    ''' Third column of the undilated row, wrapping txtFundasUnDilatedR the same way the L cell
    ''' wraps its text area.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width:42%;")
        Dim textArea As HtmlTextArea
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                              "))
        textArea = __BuildControltxtFundasUnDilatedR()
        parser.AddParsedSubObject(textArea)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                           " & vbCrLf & "                                        "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Assembles the undilated row in the fixed order label, L text area, R text area, matching the
    ''' column layout of the other rows in this file.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control37(ByVal cells As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control38()
        cells.Add(cell1)
        Dim cell2 As HtmlTableCell = __BuildControl__control39()
        cells.Add(cell2)
        Dim cell3 As HtmlTableCell = __BuildControl__control40()
        cells.Add(cell3)
    End Sub

    ''' <summary>
    ''' Sixth row of the table, built the same way as the fifth: an empty row whose cells come from
    ''' __BuildControl__control37.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As HtmlTableRow
        Dim result As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        __BuildControl__control37(row.Cells)
        result = row
        Return result
    End Function

    ''' <summary>
    ''' Label cell for the "INDIRECT OPHTHALMOLOGY" row; same width, alignment and class as the
    ''' other label cells, so all rows line up in one label column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width:20%;text-align:left;")
        CType(cell, IAttributeAccessor).SetAttribute("class", "style16")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                          " & vbCrLf & "                                             <span style=""margin-left:2%;""> INDIRECT OPHTHALMOLOGY</span>  " & vbCrLf & "                                        "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Leaf builder for the L text area of the indirect row; the field txtOphthalmologyL and the ID
    ''' are set from the same name.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtOphthalmologyL() As HtmlTextArea
        Dim result As HtmlTextArea
        Dim textArea As HtmlTextArea = New HtmlTextArea()
        txtOphthalmologyL = textArea
        textArea.ID = "txtOphthalmologyL"
        CType(textArea, IAttributeAccessor).SetAttribute("class", "style21")
        result = textArea
        Return result
    End Function

    ''' <summary>
    ''' Second column of the indirect row, holding txtOphthalmologyL between indentation literals.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width:42%;")
        Dim textArea As HtmlTextArea
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                              "))
        textArea = __BuildControltxtOphthalmologyL()
        parser.AddParsedSubObject(textArea)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                         " & vbCrLf & "                                        "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Leaf builder for txtOphthalmologyR, following the same pattern: set field, set ID, then
    ''' apply class style21.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtOphthalmologyR() As HtmlTextArea
        Dim result As HtmlTextArea
        Dim textArea As HtmlTextArea = New HtmlTextArea()
        txtOphthalmologyR = textArea
        textArea.ID = "txtOphthalmologyR"
        CType(textArea, IAttributeAccessor).SetAttribute("class", "style21")
        result = textArea
        Return result
    End Function

    ''' <summary>
    ''' Third column of the indirect row, holding txtOphthalmologyR.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width:42%;")
        Dim textArea As HtmlTextArea
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                              "))
        textArea = __BuildControltxtOphthalmologyR()
        parser.AddParsedSubObject(textArea)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                           " & vbCrLf & "                                        "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Cells of the indirect row in column order: label, L text area, R text area.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control42(ByVal cells As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control43()
        cells.Add(cell1)
        Dim cell2 As HtmlTableCell = __BuildControl__control44()
        cells.Add(cell2)
        Dim cell3 As HtmlTableCell = __BuildControl__control45()
        cells.Add(cell3)
    End Sub

    ''' <summary>
    ''' Seventh row of the table.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control41() As HtmlTableRow
        Dim result As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        __BuildControl__control42(row.Cells)
        result = row
        Return result
    End Function

    ''' <summary>
    ''' Label cell for the "GONIOSCOPY" row, in the same style as the other label cells.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width:20%;text-align:left;")
        CType(cell, IAttributeAccessor).SetAttribute("class", "style16")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                             " & vbCrLf & "                                             <span style=""margin-left:2%;"">GONIOSCOPY</span>  " & vbCrLf & "                                        "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Creates the gonioscopy L text area and publishes it through txtGonioscopyL for other page
    ''' code.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtGonioscopyL() As HtmlTextArea
        Dim result As HtmlTextArea
        Dim textArea As HtmlTextArea = New HtmlTextArea()
        txtGonioscopyL = textArea
        textArea.ID = "txtGonioscopyL"
        CType(textArea, IAttributeAccessor).SetAttribute("class", "style21")
        result = textArea
        Return result
    End Function

    ''' <summary>
    ''' Second column of the gonioscopy row, holding txtGonioscopyL.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width:42%;")
        Dim textArea As HtmlTextArea
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                              "))
        textArea = __BuildControltxtGonioscopyL()
        parser.AddParsedSubObject(textArea)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                         " & vbCrLf & "                                        "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Creates the gonioscopy R text area and publishes it through txtGonioscopyR.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtGonioscopyR() As HtmlTextArea
        Dim result As HtmlTextArea
        Dim textArea As HtmlTextArea = New HtmlTextArea()
        txtGonioscopyR = textArea
        textArea.ID = "txtGonioscopyR"
        CType(textArea, IAttributeAccessor).SetAttribute("class", "style21")
        result = textArea
        Return result
    End Function

    ''' <summary>
    ''' Third column of the gonioscopy row, holding txtGonioscopyR.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width:42%;")
        Dim textArea As HtmlTextArea
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                              "))
        textArea = __BuildControltxtGonioscopyR()
        parser.AddParsedSubObject(textArea)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                           " & vbCrLf & "                                        "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Cells of the gonioscopy row: label, then L, then R, the same order as the rows above it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control47(ByVal cells As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control48()
        cells.Add(cell1)
        Dim cell2 As HtmlTableCell = __BuildControl__control49()
        cells.Add(cell2)
        Dim cell3 As HtmlTableCell = __BuildControl__control50()
        cells.Add(cell3)
    End Sub

    ''' <summary>
    ''' Eighth and last row of the table.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As HtmlTableRow
        Dim result As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        __BuildControl__control47(row.Cells)
        result = row
        Return result
    End Function

    ''' <summary>
    ''' Adds the table's eight rows in a fixed top-to-bottom order; rows five to eight come from the
    ''' builders in this file (fundus dilated, undilated, indirect, gonioscopy). A new row needs its
    ''' own builder plus a rows.Add at the wanted position, since the position of the Add call
    ''' decides where the row renders.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control10(ByVal rows As HtmlTableRowCollection)
        Dim row1 As HtmlTableRow = __BuildControl__control11()
        rows.Add(row1)
        Dim row2 As HtmlTableRow = __BuildControl__control16()
        rows.Add(row2)
        Dim row3 As HtmlTableRow = __BuildControl__control21()
        rows.Add(row3)
        Dim row4 As HtmlTableRow = __BuildControl__control26()
        rows.Add(row4)
        Dim row5 As HtmlTableRow = __BuildControl__control31()
        rows.Add(row5)
        Dim row6 As HtmlTableRow = __BuildControl__control36()
        rows.Add(row6)
        Dim row7 As HtmlTableRow = __BuildControl__control41()
        rows.Add(row7)
        Dim row8 As HtmlTableRow = __BuildControl__control46()
        rows.Add(row8)
    End Sub

    ''' <summary>
    ''' Creates the exam table and fills it through table.Rows, which takes only HtmlTableRow items,
    ''' so every row builder returns a row, not a cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As HtmlTable
        Dim result As HtmlTable
        Dim table As HtmlTable = New HtmlTable()
        ' Because the table is created inside UpdatePanel5's template rather than directly on the
        ' page, this links it back to this page as its template control.
        table.TemplateControl = Me
        CType(table, IAttributeAccessor).SetAttribute("class", "HundredPerW")
        ' CellPadding and CellSpacing of 0 and Width render as HTML attributes on the table tag.
        table.CellPadding = 0
        table.CellSpacing = 0
        table.Width = "100%"
        ' The raw style attribute adds a thin solid border and a 29px line height; its width:90%
        ' is written alongside the width="100%" attribute, and browsers apply the inline style's
        ' value.
        CType(table, IAttributeAccessor).SetAttribute("style", "border-style: solid; border-width: thin; width: 90%;line-height:29px;")
        __BuildControl__control10(table.Rows)
        result = table
        Return result
    End Function

    ''' <summary>
    ''' Body of UpdatePanel5's content template: container is the panel's content container, passed
    ''' in each time the template is instantiated, and receives a whitespace literal, the table, and
    ''' a closing literal, in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control8(ByVal container As Control)
        Dim table As HtmlTable
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                   " & vbCrLf & "                                "))
        table = __BuildControl__control9()
        parser.AddParsedSubObject(table)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                          " & vbCrLf & "                    " & vbCrLf & "                "))
    End Sub

    ''' <summary>
    ''' Creates UpdatePanel5 and stores it in its page field first, so other page code can call
    ''' Update on it or inspect it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUpdatePanel5() As UpdatePanel
        Dim result As UpdatePanel
        Dim panel As UpdatePanel = New UpdatePanel()
        UpdatePanel5 = panel
        ' Wrapping __BuildControl__control8 in a CompiledTemplateBuilder defers building the table
        ' until the panel instantiates its template, so no table exists when this method returns.
        panel.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control8))
        panel.ID = "UpdatePanel5"
        ' With Conditional mode the panel's content is re-rendered on an asynchronous postback
        ' only when one of its own triggers fires or Update is called, not on every partial
        ' postback of the page.
        panel.UpdateMode = UpdatePanelUpdateMode.Conditional
        result = panel
        Return result
    End Function

    ''' <summary>
    ''' Outer div for the tab that contains UpdatePanel5; stored in the field tab5 so other page
    ''' code can reach it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltab5() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        tab5 = div
        div.ID = "tab5"
        ' The div starts with display:none and a 380px minimum height; nothing in this file
        ' changes display, so it stays hidden unless other code changes that style.
        CType(div, IAttributeAccessor).SetAttribute("style", "min-height: 380px; width: 98%; " & vbCrLf & "            margin-top: 21px; margin-left: 18px;display:none;")
        Dim panel As UpdatePanel
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "          " & vbCrLf & "            "))
        panel = __BuildControlUpdatePanel5()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "   " & vbCrLf & "          " & vbCrLf & vbCrLf & "        "))
        result = div
        Return result
    End Function

    ''' <summary>
    ''' "Wet Retinoscopy" label cell with RowSpan 3: it fills this column in its own row and the
    ''' next two, so those two rows must provide one fewer cell at this position or their columns
    ''' shift right.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.RowSpan = 3
        CType(cell, IAttributeAccessor).SetAttribute("class", "style16")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            &nbsp; Wet Retinoscopy&nbsp;" & vbCrLf & "                                                        "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Only one cell is added, so the row from __BuildControl__control53 holds just the spanning
    ''' label; the grid's other cells start in the next row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control54(ByVal cells As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control55()
        cells.Add(cell1)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As HtmlTableRow
        Dim result As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        __BuildControl__control54(row.Cells)
        result = row
        Return result
    End Function

    ''' <summary>
    ''' "OD" label cell spanning two rows, so the row after the one built by
    ''' __BuildControl__control57 has no cell in this column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control58() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "style1")
        cell.RowSpan = 2
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            OD" & vbCrLf & "                                                        "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Creates the hidden input hdntxtsphpowerR2Dial: its value is posted back with the form but
    ''' not displayed, and the field lets page code read or set it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtsphpowerR2Dial() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hdntxtsphpowerR2Dial = hidden
        ' The type attribute is written explicitly as in the markup; the control still renders as
        ' a hidden input.
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdntxtsphpowerR2Dial"
        result = hidden
        Return result
    End Function

    ''' <summary>
    ''' Second cell of the OD/OS row: a centred cell with a thin left border, holding a block of
    ''' static markup from the page's resource followed by the hidden input.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style2")
        CType(cell, IAttributeAccessor).SetAttribute("style", "border-left-style: solid; border-left-width: thin;")
        Dim hidden As HtmlInputHidden
        Dim parser As IParserAccessor = cell
        ' CreateResourceBasedLiteralControl takes an offset, a length and an ASCII-only flag: this
        ' reads 317 characters starting at 29786. The next resource cell reads from 30103 = 29786
        ' + 317, and __BuildControl__control65 from 30420 = 30103 + 317, so the three blocks sit
        ' back to back and editing the resource must keep these offsets in step.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(29786, 317, True))
        hidden = __BuildControlhdntxtsphpowerR2Dial()
        parser.AddParsedSubObject(hidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' "OS" label cell, centred and spanning two rows like the OD cell, which leaves its column
    ''' empty in the following row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control60() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style1")
        cell.RowSpan = 2
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            &nbsp;OS" & vbCrLf & "                                                        "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Hidden input paired with the OS-side cell; its field and ID share the name
    ''' hdntxtcylpowerR2Dial.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtcylpowerR2Dial() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hdntxtcylpowerR2Dial = hidden
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdntxtcylpowerR2Dial"
        result = hidden
        Return result
    End Function

    ''' <summary>
    ''' Fourth cell of the OD/OS row: same pattern as the OD-side cell, with its own 317-character
    ''' resource block and hidden input.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control61() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style2")
        CType(cell, IAttributeAccessor).SetAttribute("style", "border-left-style: solid; border-left-width: thin;" & vbCrLf & "                                                            margin-left: 10px;")
        Dim hidden As HtmlInputHidden
        Dim parser As IParserAccessor = cell
        ' Reads the resource block that starts right where the one in __BuildControl__control59
        ' ends.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(30103, 317, True))
        hidden = __BuildControlhdntxtcylpowerR2Dial()
        parser.AddParsedSubObject(hidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Fifth, empty cell holding only whitespace; it keeps the row's column count equal to that of
    ''' the rows around it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control62() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style2")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Adds five cells in order: OD label, resource cell with hdntxtsphpowerR2Dial, OS label,
    ''' resource cell with hdntxtcylpowerR2Dial, empty cell. Because the two labels span two rows,
    ''' the following row supplies cells only for the remaining columns.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control57(ByVal cells As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control58()
        cells.Add(cell1)
        Dim cell2 As HtmlTableCell = __BuildControl__control59()
        cells.Add(cell2)
        Dim cell3 As HtmlTableCell = __BuildControl__control60()
        cells.Add(cell3)
        Dim cell4 As HtmlTableCell = __BuildControl__control61()
        cells.Add(cell4)
        Dim cell5 As HtmlTableCell = __BuildControl__control62()
        cells.Add(cell5)
    End Sub

    ''' <summary>
    ''' Row wrapper for the OD/OS row; cells are attached through row.Cells just as in the exam
    ''' table's rows.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As HtmlTableRow
        Dim result As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        __BuildControl__control57(row.Cells)
        result = row
        Return result
    End Function

    ''' <summary>
    ''' Creates the L counterpart of hdntxtsphpowerR2Dial, with field and ID set from the same name.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtsphpowerL2Dial() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hdntxtsphpowerL2Dial = hidden
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdntxtsphpowerL2Dial"
        result = hidden
        Return result
    End Function

    ''' <summary>
    ''' Like the R cells, but with class style20 and a thin top border, which draws a line between
    ''' it and the cell above in the same column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control65() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style20")
        CType(cell, IAttributeAccessor).SetAttribute("style", "border-left-style: solid; border-left-width: thin;" & vbCrLf & "                                                            border-top-style: solid; border-top-width: thin; margin-left: 10px;")
        Dim hidden As HtmlInputHidden
        Dim parser As IParserAccessor = cell
        ' Third resource block in sequence: 317 characters from 30420, right after the block used
        ' by __BuildControl__control61.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(30420, 317, True))
        hidden = __BuildControlhdntxtsphpowerL2Dial()
        parser.AddParsedSubObject(hidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Creates the L counterpart of hdntxtcylpowerR2Dial; as with the other three hidden inputs,
    ''' the page field and the ID carry the same name.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtcylpowerL2Dial() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hdntxtcylpowerL2Dial = hidden
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdntxtcylpowerL2Dial"
        result = hidden
        Return result
    End Function
End Class
End Namespace
