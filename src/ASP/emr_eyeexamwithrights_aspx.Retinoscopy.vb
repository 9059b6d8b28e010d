' Builds, as a tree of server-side HTML controls, the retinoscopy table and the rows of an ARM
' grid with SPH, CYL and Axis columns. Each cell builder creates an HtmlTableCell, sets its
' attributes, then adds child controls through IParserAccessor in render order. Row builders fill
' a row's Cells collection and the table builder fills its Rows collection, so control flows from
' table to rows to cells to inputs. Every input builder also stores its control in a same-named
' member of the page, which is how other page code reaches these inputs. Cells with RowSpan take
' column slots in the rows below, so each row's cell count only lines up when read together with
' those spans.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Class emr_eyeexamwithrights_aspx
    Inherits Global.EMR_EyeExamWithRights

    ''' <summary>
    ''' Builds the OD label cell of the retinoscopy table's second row. RowSpan 2 makes it also fill
    ''' column 1 of the third row, which is why the row built by __BuildControl__control261 has
    ''' three cells against five here. DebuggerNonUserCode makes the debugger step over this and
    ''' every other builder in this class.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control256() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "style1")
        cell.RowSpan = 2
        Dim parser As IParserAccessor = cell
        ' The CRLF and spaces mirror the markup's indentation. Browsers collapse that whitespace,
        ' so only "OD" shows.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            OD" & vbCrLf & "                                                        "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Creates the hidden input for the second row's OD value cell. It stores the input in
    ''' hdntxtRetinoRV before returning, so page code can read or set its value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtRetinoRV() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hdntxtRetinoRV = hidden
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        ' Any lookup of this field by ID depends on the exact string "hdntxtRetinoRV".
        hidden.ID = "hdntxtRetinoRV"
        result = hidden
        Return result
    End Function

    ''' <summary>
    ''' Builds the second-row cell to the right of the OD label. Its left border draws the divider.
    ''' Children are added in render order: resource text, the hdntxtRetinoRV field, then trailing
    ''' whitespace.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control257() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "style2")
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "border-left-style: solid; border-left-width: thin;")
        Dim hidden As HtmlInputHidden
        Dim parser As IParserAccessor = cell
        ' CreateResourceBasedLiteralControl emits a span of the page's stored resource text, given
        ' by start offset and length. The spans in this file run back to back: 62777 + 311 =
        ' 63088, the start used by the OS value cell, and the chain continues through 64841.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(62777, 311, True))
        hidden = __BuildControlhdntxtRetinoRV()
        ' The order of AddParsedSubObject calls is the render order, so the hidden field renders
        ' after the resource text.
        parser.AddParsedSubObject(hidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' OS label cell with the same RowSpan 2 as the OD label, so it also takes column 3 of the next
    ''' row. The &amp;nbsp; gives a visible leading space that the surrounding whitespace would not.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control258() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "style1")
        cell.RowSpan = 2
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            &nbsp;OS" & vbCrLf & "                                                        "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Hidden input for the OS value cell, stored in hdntxtRetinoLV like its OD counterpart.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtRetinoLV() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hdntxtRetinoLV = hidden
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdntxtRetinoLV"
        result = hidden
        Return result
    End Function

    ''' <summary>
    ''' OS value cell, built like __BuildControl__control257 but with margin-left 10px. The CRLF
    ''' inside the style string is only whitespace between CSS declarations.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control259() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "style2")
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "border-left-style: solid; border-left-width: thin;" & vbCrLf & "                                                            margin-left: 10px;")
        Dim hidden As HtmlInputHidden
        Dim parser As IParserAccessor = cell
        ' This span starts at 63088, right where the OD cell's span ended.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(63088, 311, True))
        hidden = __BuildControlhdntxtRetinoLV()
        parser.AddParsedSubObject(hidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Empty fifth-column cell of the second row. It holds only whitespace, so its size comes from
    ''' the style2 class and the table layout.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control260() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "style2")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Appends the second row's five cells. Add appends, so call order is column order: OD label,
    ''' OD value, OS label, OS value, empty cell. Reordering would break the alignment with the
    ''' third row, whose cells rely on the two spanning labels.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control255(ByVal __ctrl As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control256()
        __ctrl.Add(cell1)
        Dim cell2 As HtmlTableCell = __BuildControl__control257()
        __ctrl.Add(cell2)
        Dim cell3 As HtmlTableCell = __BuildControl__control258()
        __ctrl.Add(cell3)
        Dim cell4 As HtmlTableCell = __BuildControl__control259()
        __ctrl.Add(cell4)
        Dim cell5 As HtmlTableCell = __BuildControl__control260()
        __ctrl.Add(cell5)
    End Sub

    ''' <summary>
    ''' Wraps the five cells in a new HtmlTableRow by passing its Cells collection to
    ''' __BuildControl__control255.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control254() As HtmlTableRow
        Dim result As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control255(row.Cells)
        result = row
        Return result
    End Function

    ''' <summary>
    ''' Hidden input for the third row's first value cell, stored in hdntxtRetinoRH.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtRetinoRH() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hdntxtRetinoRH = hidden
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdntxtRetinoRH"
        result = hidden
        Return result
    End Function

    ''' <summary>
    ''' First cell of the third row. Because the OD label above spans two rows, this cell lands in
    ''' column 2, under the OD value cell. Its style adds a top border that separates it from that
    ''' cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control263() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "style20")
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "border-left-style: solid; border-left-width: thin;" & vbCrLf & "                                                            border-top-style: solid; border-top-width: thin; margin-left: 10px;")
        Dim hidden As HtmlInputHidden
        Dim parser As IParserAccessor = cell
        ' Resource span 63399 + 311, which ends at 63710, where the next cell's span begins.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(63399, 311, True))
        hidden = __BuildControlhdntxtRetinoRH()
        parser.AddParsedSubObject(hidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Hidden input for the third row's second value cell, stored in hdntxtRetinoLH.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtRetinoLH() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hdntxtRetinoLH = hidden
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdntxtRetinoLH"
        result = hidden
        Return result
    End Function

    ''' <summary>
    ''' Second cell of the third row. The OS label's RowSpan fills column 3, so this cell falls in
    ''' column 4, under the OS value cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control264() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "style20")
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "border-left-style: solid; border-left-width: thin;" & vbCrLf & "                                                            border-top-style: solid; border-top-width: thin; margin-left: 10px;")
        Dim hidden As HtmlInputHidden
        Dim parser As IParserAccessor = cell
        ' This span is 317 long rather than 311, so the next span starts at 63710 + 317 = 64027.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(63710, 317, True))
        hidden = __BuildControlhdntxtRetinoLH()
        parser.AddParsedSubObject(hidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Empty cell filling column 5 of the third row, matching the empty cell above it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control265() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "style20")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Appends the third row's three cells in column order. With the spanning labels the row still
    ''' covers five columns: 1 (OD, spanned), 2 (RH), 3 (OS, spanned), 4 (LH), 5 (empty).
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control262(ByVal __ctrl As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control263()
        __ctrl.Add(cell1)
        Dim cell2 As HtmlTableCell = __BuildControl__control264()
        __ctrl.Add(cell2)
        Dim cell3 As HtmlTableCell = __BuildControl__control265()
        __ctrl.Add(cell3)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control261() As HtmlTableRow
        Dim result As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control262(row.Cells)
        result = row
        Return result
    End Function

    ''' <summary>
    ''' Fills the table's rows in order: the row from __BuildControl__control251, then the five-cell
    ''' row, then the three-cell row. The three-cell row must follow the five-cell row directly,
    ''' because the RowSpan 2 cells extend exactly one row down from there.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control250(ByVal __ctrl As HtmlTableRowCollection)
        Dim row1 As HtmlTableRow = __BuildControl__control251()
        __ctrl.Add(row1)
        Dim row2 As HtmlTableRow = __BuildControl__control254()
        __ctrl.Add(row2)
        Dim row3 As HtmlTableRow = __BuildControl__control261()
        __ctrl.Add(row3)
    End Sub

    ''' <summary>
    ''' Builds the retinoscopy table, stores it in tblretinoscopy, and attaches its rows through
    ''' __BuildControl__control250. Each call creates a new table tree and points tblretinoscopy at
    ''' it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltblretinoscopy() As HtmlTable
        Dim result As HtmlTable
        Dim table As New HtmlTable()
        tblretinoscopy = table
        table.TemplateControl = Me
        DirectCast(table, IAttributeAccessor).SetAttribute("class", "HundredPerW")
        table.ID = "tblretinoscopy"
        ' CellPadding and CellSpacing of 0 remove the gaps between cells, so the thin cell borders
        ' meet.
        table.CellPadding = 0
        table.CellSpacing = 0
        table.Width = "75%"
        DirectCast(table, IAttributeAccessor).SetAttribute("style", "border-style: solid; border-width: thin; width: 100%;")
        __BuildControl__control250(table.Rows)
        result = table
        Return result
    End Function

    ''' <summary>
    ''' ARM header cell. RowSpan 3 makes it fill column 1 of this row and of the next two rows of
    ''' its table. That is why the OD row built by __BuildControl__control276 has five cells against
    ''' six here.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control269() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.RowSpan = 3
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "style15")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        &nbsp;&nbsp; ARM&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & vbCrLf & "                                                    "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Blank header cell above the OD and OS label column, column 2.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control270() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        &nbsp;" & vbCrLf & "                                                    "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' SPH header. With ARM in column 1 and the blank cell in column 2, it sits in column 3, above
    ''' the hdntxtarmSphR11 cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control271() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        SPH" & vbCrLf & "                                                    "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' CYL header in column 4, above the hdntxtcylarmR11 cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control272() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        CYL" & vbCrLf & "                                                    "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Axis header in column 5, above the txtaxisarmR11 text box.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control273() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        Axis" & vbCrLf & "                                                    "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' 15px spacer closing the header row as column 6. The OD and OS rows end with a matching 15px
    ''' cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control274() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "width: 15px")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        &nbsp;" & vbCrLf & "                                                    "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Appends the six header cells in column order: ARM, blank, SPH, CYL, Axis, spacer.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control268(ByVal __ctrl As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control269()
        __ctrl.Add(cell1)
        Dim cell2 As HtmlTableCell = __BuildControl__control270()
        __ctrl.Add(cell2)
        Dim cell3 As HtmlTableCell = __BuildControl__control271()
        __ctrl.Add(cell3)
        Dim cell4 As HtmlTableCell = __BuildControl__control272()
        __ctrl.Add(cell4)
        Dim cell5 As HtmlTableCell = __BuildControl__control273()
        __ctrl.Add(cell5)
        Dim cell6 As HtmlTableCell = __BuildControl__control274()
        __ctrl.Add(cell6)
    End Sub

    ''' <summary>
    ''' Wraps the header cells in a new row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control267() As HtmlTableRow
        Dim result As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control268(row.Cells)
        result = row
        Return result
    End Function

    ''' <summary>
    ''' OD label for the ARM grid. Because ARM fills column 1, this label lands in column 2. Unlike
    ''' the retinoscopy labels it has no RowSpan.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control277() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "style1")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        OD" & vbCrLf & "                                                    "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Hidden input for the OD SPH cell, stored in hdntxtarmSphR11.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtarmSphR11() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hdntxtarmSphR11 = hidden
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdntxtarmSphR11"
        result = hidden
        Return result
    End Function

    ''' <summary>
    ''' OD SPH cell: resource text, then the hdntxtarmSphR11 field. Its span is 64027 + 271 = 64298,
    ''' where the CYL cell's span starts.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control278() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "style1")
        Dim hidden As HtmlInputHidden
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(64027, 271, True))
        hidden = __BuildControlhdntxtarmSphR11()
        parser.AddParsedSubObject(hidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Hidden input for the OD CYL cell, stored in hdntxtcylarmR11.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtcylarmR11() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hdntxtcylarmR11 = hidden
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdntxtcylarmR11"
        result = hidden
        Return result
    End Function

    ''' <summary>
    ''' OD CYL cell. Its span length is 272, so the next span begins at 64298 + 272 = 64570.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control279() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "style1")
        Dim hidden As HtmlInputHidden
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(64298, 272, True))
        hidden = __BuildControlhdntxtcylarmR11()
        parser.AddParsedSubObject(hidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Visible axis text box for the OD row, stored in txtaxisarmR11. Unlike the SPH and CYL cells,
    ''' this value is typed into a text input rather than held in a hidden field.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaxisarmR11() As HtmlInputText
        Dim result As HtmlInputText
        Dim input As New HtmlInputText()
        txtaxisarmR11 = input
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtaxisarmR11"
        input.ID = "txtaxisarmR11"
        ' MaxLength renders a maxlength attribute, so the browser stops typing at three
        ' characters: typing "1234" leaves "123". Values sent by other means are not limited by
        ' this.
        input.MaxLength = 3
        ' The handler returns whatever the page's NumbersOnly script returns. In browsers a false
        ' return from onkeypress cancels that key, so which keys pass depends on that function.
        DirectCast(input, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        DirectCast(input, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        result = input
        Return result
    End Function

    ''' <summary>
    ''' OD axis cell: the text box between two whitespace literals, in column 5 under the Axis
    ''' header.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control280() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "style1")
        Dim input As HtmlInputText
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        input = __BuildControltxtaxisarmR11()
        parser.AddParsedSubObject(input)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' 15px spacer in column 6, matching the header row's last cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control281() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "style1")
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "width: 15px")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        &nbsp;" & vbCrLf & "                                                    "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Appends the OD row's five cells. With ARM spanning column 1 they fill columns 2 to 6, lining
    ''' up OD, SPH, CYL, Axis and spacer under the header.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control276(ByVal __ctrl As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control277()
        __ctrl.Add(cell1)
        Dim cell2 As HtmlTableCell = __BuildControl__control278()
        __ctrl.Add(cell2)
        Dim cell3 As HtmlTableCell = __BuildControl__control279()
        __ctrl.Add(cell3)
        Dim cell4 As HtmlTableCell = __BuildControl__control280()
        __ctrl.Add(cell4)
        Dim cell5 As HtmlTableCell = __BuildControl__control281()
        __ctrl.Add(cell5)
    End Sub

    ''' <summary>
    ''' Wraps the OD cells in a new row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control275() As HtmlTableRow
        Dim result As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control276(row.Cells)
        result = row
        Return result
    End Function

    ''' <summary>
    ''' OS label for the ARM grid's next row, styled with style2 where the OD row uses style1.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control284() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "style2")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        OS" & vbCrLf & "                                                    "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Hidden input for the OS SPH cell, stored in hdntxtspharmL11. Its word order differs from
    ''' hdntxtarmSphR11, so lookups must use each name exactly as written.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtspharmL11() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hdntxtspharmL11 = hidden
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdntxtspharmL11"
        result = hidden
        Return result
    End Function

    ''' <summary>
    ''' OS SPH cell. Its span is 64570 + 271 = 64841, where the OS CYL span begins.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control285() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "style2")
        Dim hidden As HtmlInputHidden
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(64570, 271, True))
        hidden = __BuildControlhdntxtspharmL11()
        parser.AddParsedSubObject(hidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Hidden input for the OS CYL cell, stored in hdntxtcylarmL11.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtcylarmL11() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hdntxtcylarmL11 = hidden
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdntxtcylarmL11"
        result = hidden
        Return result
    End Function

    ''' <summary>
    ''' OS CYL cell: resource span at 64841 of length 271, followed by the hdntxtcylarmL11 field.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control286() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "style2")
        Dim hidden As HtmlInputHidden
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(64841, 271, True))
        hidden = __BuildControlhdntxtcylarmL11()
        parser.AddParsedSubObject(hidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Visible OS axis text box, stored in txtaxisarmL11. It has the same three-character limit and
    ''' NumbersOnly keypress hook as the OD box.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaxisarmL11() As HtmlInputText
        Dim result As HtmlInputText
        Dim input As New HtmlInputText()
        txtaxisarmL11 = input
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtaxisarmL11"
        input.ID = "txtaxisarmL11"
        input.MaxLength = 3
        DirectCast(input, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        DirectCast(input, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        result = input
        Return result
    End Function

    ''' <summary>
    ''' OS axis cell: the text box wrapped in whitespace literals, under the Axis header.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control287() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "style2")
        Dim input As HtmlInputText
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        input = __BuildControltxtaxisarmL11()
        parser.AddParsedSubObject(input)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' 15px spacer ending the OS row, like the OD row's last cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control288() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "style2")
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "width: 15px")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        &nbsp;" & vbCrLf & "                                                    "))
        result = cell
        Return result
    End Function
End Class
End Namespace
