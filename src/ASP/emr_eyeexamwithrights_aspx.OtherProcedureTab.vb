Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class emr_eyeexamwithrights_aspx
    Inherits Global.EMR_EyeExamWithRights

    ''' <summary>
    ''' Builds the text box for the IOL row, stores it in the page's txtAIolPLE field and hands it
    ''' back for the cell builder to insert. MaxLength 6 only limits typing in the browser. Nothing
    ''' in this code checks the length when the form comes back to the server.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtAIolPLE() As HtmlInputText
        Dim input As HtmlInputText = New HtmlInputText()
        ' Assigning the field here links the declared member to the instance that is actually
        ' placed in the tree. Without it the field stays Nothing, and inherited page code that
        ' reads txtAIolPLE would fail.
        Me.txtAIolPLE = input
        ' Setting type through the attribute accessor writes it into the rendered attributes
        ' exactly as given, alongside the inline width style below.
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtCctRE"
        input.ID = "txtAIolPLE"
        input.MaxLength = 6
        CType(input, IAttributeAccessor).SetAttribute("style", "width: 60%;")
        Return input
    End Function

    ''' <summary>
    ''' Builds the fourth cell of this row: leading whitespace, then the text box, then two
    ''' non-breaking spaces and the letter D. Sub-objects render in the order they are added, so the
    ''' D label always follows the box.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control140() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style1")
        Dim input As HtmlInputText
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        input = Me.__BuildControltxtAIolPLE()
        parser.AddParsedSubObject(input)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp; D"))
        Return cell
    End Function

    ''' <summary>
    ''' Builds the fifth cell of the row, a 15px spacer. Its only content is a non-breaking space,
    ''' which keeps the browser from collapsing the empty cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control141() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style2")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 15px")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("&nbsp;"))
        Return cell
    End Function

    ''' <summary>
    ''' Fills one row's cell collection. Cells render left to right in the order they are added, so
    ''' reordering these calls reorders the columns on the page.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control136(ByVal __ctrl As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = Me.__BuildControl__control137()
        __ctrl.Add(cell1)
        Dim cell2 As HtmlTableCell = Me.__BuildControl__control138()
        __ctrl.Add(cell2)
        Dim cell3 As HtmlTableCell = Me.__BuildControl__control139()
        __ctrl.Add(cell3)
        Dim cell4 As HtmlTableCell = Me.__BuildControl__control140()
        __ctrl.Add(cell4)
        Dim cell5 As HtmlTableCell = Me.__BuildControl__control141()
        __ctrl.Add(cell5)
    End Sub

    ''' <summary>
    ''' Creates a bare row and fills its Cells collection in place. The row itself carries no
    ''' attributes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control135() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        Me.__BuildControl__control136(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Blank first cell of the A-Const row. It only carries the style2 class, so it shows nothing
    ''' but keeps the row's first column present.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control144() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "style2")
        Return cell
    End Function

    ''' <summary>
    ''' Builds the A-Const text box, assigns the page field before configuring it, limits input to
    ''' six characters and sizes it at 30% of its cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtAConst() As HtmlInputText
        Dim input As HtmlInputText = New HtmlInputText()
        Me.txtAConst = input
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtAConst"
        input.ID = "txtAConst"
        input.MaxLength = 6
        CType(input, IAttributeAccessor).SetAttribute("style", "width: 30%;")
        Return input
    End Function

    ''' <summary>
    ''' Builds the A-Const cell, which spans two columns, with the label text and whitespace placed
    ''' before the box. Together with the one-column blank cell and the two-column IOL Power cell,
    ''' this row covers 1 + 2 + 2 = 5 columns.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control145() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style1")
        cell.ColSpan = 2
        Dim input As HtmlInputText
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(" A-Const " & vbCrLf & "                                             " & vbCrLf & "                                             "))
        input = Me.__BuildControltxtAConst()
        parser.AddParsedSubObject(input)
        Return cell
    End Function

    ''' <summary>
    ''' Builds the IOL Power box with a five-character limit. Unlike the A-Const box, it also
    ''' carries the NumTxt class, so any styling or script keyed on that class reaches this box and
    ''' not its neighbour.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtIolPower() As HtmlInputText
        Dim input As HtmlInputText = New HtmlInputText()
        Me.txtIolPower = input
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtIolPower"
        input.ID = "txtIolPower"
        input.MaxLength = 5
        CType(input, IAttributeAccessor).SetAttribute("class", "NumTxt")
        CType(input, IAttributeAccessor).SetAttribute("style", "width: 30%;")
        Return input
    End Function

    ''' <summary>
    ''' Builds the IOL Power cell, which spans two columns. The label comes first, then the box,
    ''' then trailing whitespace, in that render order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control146() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style1")
        cell.ColSpan = 2
        Dim input As HtmlInputText
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("IOL Power" & vbCrLf & "                                              " & vbCrLf & "                                           " & vbCrLf & "                                            "))
        input = Me.__BuildControltxtIolPower()
        parser.AddParsedSubObject(input)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Return cell
    End Function

    ''' <summary>
    ''' Adds the A-Const row's three cells in display order: the blank cell, the A-Const cell and
    ''' the IOL Power cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control143(ByVal __ctrl As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = Me.__BuildControl__control144()
        __ctrl.Add(cell1)
        Dim cell2 As HtmlTableCell = Me.__BuildControl__control145()
        __ctrl.Add(cell2)
        Dim cell3 As HtmlTableCell = Me.__BuildControl__control146()
        __ctrl.Add(cell3)
    End Sub

    ''' <summary>
    ''' Builds the A-Const / IOL Power row by filling a new row's cells in place.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control142() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        Me.__BuildControl__control143(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Blank first cell of the Color Vision row, styled like the blank cell of the row above so the
    ''' columns line up.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control149() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "style2")
        Return cell
    End Function

    ''' <summary>
    ''' Builds the centred label cell of the Color Vision row. It takes one column.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control150() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style1")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(" Color Vision "))
        Return cell
    End Function

    ''' <summary>
    ''' Default option of the RE dropdown. Its value "0" is preselected, so a list the user never
    ''' touches posts "0". That value is distinct from "1" for Normal and "2" for Deffect.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control152() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "0"
        item.Selected = True
        item.Text = "Select"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control153() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "1"
        item.Text = "Normal"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control154() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "2"
        item.Text = "Deffect"
        Return item
    End Function

    ''' <summary>
    ''' Builds the dropdown that follows the RE label and stores it in SelColorVRE. Its three
    ''' options are added in the order Select, Normal, Deffect. That order fixes both their position
    ''' in the list and their indexes 0, 1 and 2.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSelColorVRE() As HtmlSelect
        Dim selectBox As HtmlSelect = New HtmlSelect()
        Me.SelColorVRE = selectBox
        selectBox.ID = "SelColorVRE"
        CType(selectBox, IAttributeAccessor).SetAttribute("class", "dropdownh")
        CType(selectBox, IAttributeAccessor).SetAttribute("style", "width: 60%;")
        selectBox.Name = "SelcDuctRE"
        Dim selectItem As ListItem = Me.__BuildControl__control152()
        Dim normalItem, defectItem As ListItem
        ' HtmlSelect takes ListItem objects passed through the parser accessor as its options.
        ' Each item goes into its Items collection in the order it is added.
        Dim parser As IParserAccessor = selectBox
        parser.AddParsedSubObject(selectItem)
        normalItem = Me.__BuildControl__control153()
        parser.AddParsedSubObject(normalItem)
        defectItem = Me.__BuildControl__control154()
        parser.AddParsedSubObject(defectItem)
        Return selectBox
    End Function

    ''' <summary>
    ''' Cell holding the RE label and its dropdown. Unlike its neighbours, it sets no alignment or
    ''' class, so it uses the table's defaults.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control151() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        Dim selectBox As HtmlSelect
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(" RE" & vbCrLf & vbCrLf & "                                             "))
        selectBox = Me.__BuildControlSelColorVRE()
        parser.AddParsedSubObject(selectBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                             "))
        Return cell
    End Function

    ''' <summary>
    ''' The LE list gets its own Select item instead of reusing the RE one. Selected is a property
    ''' of the ListItem itself, so a shared item would tie the two lists' selection state together.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control156() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "0"
        item.Selected = True
        item.Text = "Select"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control157() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "1"
        item.Text = "Normal"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control158() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "2"
        item.Text = "Deffect"
        Return item
    End Function

    ''' <summary>
    ''' Builds the LE dropdown, which mirrors the RE one in class, width and options. It differs in
    ''' its ID and in the page field it is stored in, SelColorVLE.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSelColorVLE() As HtmlSelect
        Dim selectBox As HtmlSelect = New HtmlSelect()
        Me.SelColorVLE = selectBox
        selectBox.ID = "SelColorVLE"
        CType(selectBox, IAttributeAccessor).SetAttribute("class", "dropdownh")
        CType(selectBox, IAttributeAccessor).SetAttribute("style", "width: 60%;")
        selectBox.Name = "SelcDuctRE"
        Dim selectItem As ListItem = Me.__BuildControl__control156()
        Dim normalItem, defectItem As ListItem
        Dim parser As IParserAccessor = selectBox
        parser.AddParsedSubObject(selectItem)
        normalItem = Me.__BuildControl__control157()
        parser.AddParsedSubObject(normalItem)
        defectItem = Me.__BuildControl__control158()
        parser.AddParsedSubObject(defectItem)
        Return selectBox
    End Function

    ''' <summary>
    ''' LE cell spanning two columns, with the label placed before the dropdown. The Color Vision
    ''' row therefore covers 1 + 1 + 1 + 2 = 5 columns, matching the A-Const row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control155() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style1")
        cell.ColSpan = 2
        Dim selectBox As HtmlSelect
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("LE" & vbCrLf & "                                              " & vbCrLf & "                                           " & vbCrLf & "                                           "))
        selectBox = Me.__BuildControlSelColorVLE()
        parser.AddParsedSubObject(selectBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Return cell
    End Function

    ''' <summary>
    ''' Adds the Color Vision row's four cells in display order: the blank cell, the label cell, the
    ''' RE cell and the LE cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control148(ByVal __ctrl As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = Me.__BuildControl__control149()
        __ctrl.Add(cell1)
        Dim cell2 As HtmlTableCell = Me.__BuildControl__control150()
        __ctrl.Add(cell2)
        Dim cell3 As HtmlTableCell = Me.__BuildControl__control151()
        __ctrl.Add(cell3)
        Dim cell4 As HtmlTableCell = Me.__BuildControl__control155()
        __ctrl.Add(cell4)
    End Sub

    ''' <summary>
    ''' Builds the Color Vision row by filling a new row's cells in place.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control147() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        Me.__BuildControl__control148(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Fills tableTonoMetry2's rows from top to bottom in the order added. The last three come from
    ''' this file: the row with the D-labelled IOL box, the A-Const / IOL Power row, and the Color
    ''' Vision row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control99(ByVal __ctrl As HtmlTableRowCollection)
        Dim row1 As HtmlTableRow = Me.__BuildControl__control100()
        __ctrl.Add(row1)
        Dim row2 As HtmlTableRow = Me.__BuildControl__control107()
        __ctrl.Add(row2)
        Dim row3 As HtmlTableRow = Me.__BuildControl__control114()
        __ctrl.Add(row3)
        Dim row4 As HtmlTableRow = Me.__BuildControl__control121()
        __ctrl.Add(row4)
        Dim row5 As HtmlTableRow = Me.__BuildControl__control128()
        __ctrl.Add(row5)
        Dim row6 As HtmlTableRow = Me.__BuildControl__control135()
        __ctrl.Add(row6)
        Dim row7 As HtmlTableRow = Me.__BuildControl__control142()
        __ctrl.Add(row7)
        Dim row8 As HtmlTableRow = Me.__BuildControl__control147()
        __ctrl.Add(row8)
    End Sub

    ''' <summary>
    ''' Builds tableTonoMetry2 and assigns its page field. It applies the class, zero padding and
    ''' spacing, and sets the full width both as an attribute and as inline style. Rows are added
    ''' only after the table's own settings are in place.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltableTonoMetry2() As HtmlTable
        Dim table As HtmlTable = New HtmlTable()
        Me.tableTonoMetry2 = table
        table.TemplateControl = Me
        CType(table, IAttributeAccessor).SetAttribute("class", "HundredPerW")
        table.ID = "tableTonoMetry2"
        table.CellPadding = 0
        table.CellSpacing = 0
        table.Width = "100%"
        CType(table, IAttributeAccessor).SetAttribute("style", " width: 100%;")
        Me.__BuildControl__control99(table.Rows)
        Return table
    End Function

    ''' <summary>
    ''' Template body of UpdatePanel4. It is called with the panel's content container and appends,
    ''' strictly in sequence, resource-backed markup chunks interleaved with server inputs, a text
    ''' area, the two tables and a few inline literals. The surrounding markup opens and closes the
    ''' cells around each control. Adding or moving a control therefore means placing it between the
    ''' right chunks.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control68(ByVal __ctrl As Control)
        Dim schimerTestOD, contraSensOD, contraSensOS, confrontOD, confrontOS As HtmlInputText
        Dim tonoMetry1, tonoMetry2 As HtmlTable
        Dim schimerTestOS, conealSensOD, conealSensOS, tonoOM, tonoCT, tonoNPC, tonoNPL As HtmlInputText
        Dim tonoComments As HtmlTextArea
        Dim parser As IParserAccessor = __ctrl
        ' Each CreateResourceBasedLiteralControl call reads a slice of the page's compiled string
        ' resource, given by an offset and a length. The slices used here follow one another:
        ' 56307 + 1423 = 57730, which is the next offset, and so on through 62399 + 378. Any
        ' change to the markup shifts these numbers, so they must stay in step with the resource.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(56307, 1423, True))
        schimerTestOD = Me.__BuildControltxtSchimerTestOD()
        parser.AddParsedSubObject(schimerTestOD)
        ' Inline literal that closes the cell holding the Schimer OD box and opens the next cell
        ' for the OS box. The same pattern separates the OD and OS boxes of the later paired
        ' inputs.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                " & vbCrLf & "                                            </td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
        schimerTestOS = Me.__BuildControltxtSchimerTestOS()
        parser.AddParsedSubObject(schimerTestOS)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(57730, 412, True))
        conealSensOD = Me.__BuildControltxtConealSensOD()
        parser.AddParsedSubObject(conealSensOD)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
        conealSensOS = Me.__BuildControltxtConealSensOS()
        parser.AddParsedSubObject(conealSensOS)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(58142, 860, True))
        tonoOM = Me.__BuildControltxtTonoOM()
        parser.AddParsedSubObject(tonoOM)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(59002, 498, True))
        tonoCT = Me.__BuildControltxtTonoCT()
        parser.AddParsedSubObject(tonoCT)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(59500, 499, True))
        tonoNPC = Me.__BuildControltxtTonoNPC()
        parser.AddParsedSubObject(tonoNPC)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(59999, 515, True))
        tonoNPL = Me.__BuildControltxtTonoNPL()
        parser.AddParsedSubObject(tonoNPL)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(60514, 532, True))
        tonoComments = Me.__BuildControltxtTonoComments()
        parser.AddParsedSubObject(tonoComments)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(61046, 945, True))
        contraSensOD = Me.__BuildControltxtContraSensOD()
        parser.AddParsedSubObject(contraSensOD)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
        contraSensOS = Me.__BuildControltxtContraSensOS()
        parser.AddParsedSubObject(contraSensOS)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(61991, 408, True))
        confrontOD = Me.__BuildControltxtConfrontOD()
        parser.AddParsedSubObject(confrontOD)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))
        confrontOS = Me.__BuildControltxtConfrontOS()
        parser.AddParsedSubObject(confrontOS)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(62399, 378, True))
        ' tableTonoMetry1 is inserted after the last resource chunk, and tableTonoMetry2 follows
        ' in a new row. The markup between them decides their relative placement.
        tonoMetry1 = Me.__BuildControltableTonoMetry1()
        parser.AddParsedSubObject(tonoMetry1)
        ' Closes tableTonoMetry1's cell and row, then opens a new row with a 55%-wide cell that
        ' holds tableTonoMetry2.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                           <tr>" & vbCrLf & "                            " & vbCrLf & "                                <td style=""width: 55%;"">" & vbCrLf & "                                    "))
        tonoMetry2 = Me.__BuildControltableTonoMetry2()
        parser.AddParsedSubObject(tonoMetry2)
        ' Closes tableTonoMetry2's cell, its row and a table element, ending the panel's content
        ' with trailing whitespace.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                       " & vbCrLf & "                    "))
    End Sub

    ''' <summary>
    ''' Builds UpdatePanel4. Its content template wraps __BuildControl__control68, so the panel's
    ''' inner controls are created when the template is instantiated into the panel's container, not
    ''' inside this method.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlUpdatePanel4() As UpdatePanel
        Dim panel As UpdatePanel = New UpdatePanel()
        Me.UpdatePanel4 = panel
        panel.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control68))
        panel.ID = "UpdatePanel4"
        ' In Conditional mode, an asynchronous postback refreshes this panel only when one of its
        ' own triggers fires or Update is called. Postbacks meant for other panels leave its
        ' rendered contents untouched in the browser.
        panel.UpdateMode = UpdatePanelUpdateMode.Conditional
        Return panel
    End Function

    ''' <summary>
    ''' Builds the tab4 div and stores it in its page field. It wraps UpdatePanel4 between two
    ''' whitespace literals, so the tab's visible content comes entirely from the panel.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltab4() As HtmlGenericControl
        Dim div As HtmlGenericControl = New HtmlGenericControl("div")
        Me.tab4 = div
        div.ID = "tab4"
        ' Inline sizing gives the tab a minimum height and offsets it from the top and left.
        CType(div, IAttributeAccessor).SetAttribute("style", "min-height: 380px; width: 98%; margin-top: 21px; margin-left: 18px;")
        Dim panel As UpdatePanel
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        panel = Me.__BuildControlUpdatePanel4()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "          "))
        Return div
    End Function

    ''' <summary>
    ''' First header cell, with RowSpan 3. It fills the first column of this row and of the two rows
    ''' after it, so those rows start at the second column.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control163() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.RowSpan = 3
        CType(cell, IAttributeAccessor).SetAttribute("class", "style15")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            &nbsp;&nbsp; ARM&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & vbCrLf & "                                        "))
        Return cell
    End Function

    ''' <summary>
    ''' Spacer cell holding only a non-breaking space, so it keeps its width when rendered.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control164() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            &nbsp;" & vbCrLf & "                                        "))
        Return cell
    End Function

    ''' <summary>
    ''' Centred header cell with the SPH label. The CYL and Axis cells that follow are built the
    ''' same way.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control165() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.Align = "center"
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            SPH" & vbCrLf & "                                        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control166() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.Align = "center"
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            CYL" & vbCrLf & "                                        "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control167() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.Align = "center"
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            Axis" & vbCrLf & "                                        "))
        Return cell
    End Function

    ''' <summary>
    ''' Trailing 15px spacer cell, the same width as the spacer used in the IOL row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control168() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 15px")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            &nbsp;" & vbCrLf & "                                        "))
        Return cell
    End Function

    ''' <summary>
    ''' Adds the six header cells in display order. Because of the first cell's row span, later rows
    ''' covered by it need one cell fewer at the left.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control162(ByVal __ctrl As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = Me.__BuildControl__control163()
        __ctrl.Add(cell1)
        Dim cell2 As HtmlTableCell = Me.__BuildControl__control164()
        __ctrl.Add(cell2)
        Dim cell3 As HtmlTableCell = Me.__BuildControl__control165()
        __ctrl.Add(cell3)
        Dim cell4 As HtmlTableCell = Me.__BuildControl__control166()
        __ctrl.Add(cell4)
        Dim cell5 As HtmlTableCell = Me.__BuildControl__control167()
        __ctrl.Add(cell5)
        Dim cell6 As HtmlTableCell = Me.__BuildControl__control168()
        __ctrl.Add(cell6)
    End Sub

    ''' <summary>
    ''' Builds the header row by filling a new row's cells in place.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control161() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        Me.__BuildControl__control162(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Label cell with the text OD, styled with the style1 class like the input cells beside it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control171() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "style1")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            OD" & vbCrLf & "                                        "))
        Return cell
    End Function

    ''' <summary>
    ''' Builds the hidden server input and stores it in hdntxtarmSphR. No value is set here, so on
    ''' submit it posts whatever value it holds at that moment, which is empty if nothing has set
    ''' one.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtarmSphR() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        Me.hdntxtarmSphR = hidden
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdntxtarmSphR"
        Return hidden
    End Function

    ''' <summary>
    ''' The sphere box in this cell is plain markup inside a literal, not a server control, so no
    ''' page field refers to it. Its value reaches the server only as a posted form entry named
    ''' txtspharmR. The hidden input added after it is the control the page can read as a field.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control172() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style1")
        Dim hidden As HtmlInputHidden
        Dim parser As IParserAccessor = cell
        ' The min and max attributes let the browser reject or flag values outside -30 to 30, such
        ' as 31. Nothing in this code enforces that range on the server.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            <input type=""number"" name=""txtspharmR"" id=""txtarmSphR"" maxlength=""5"" min=""-30"" max=""30"" />" & vbCrLf & "                                            "))
        hidden = Me.__BuildControlhdntxtarmSphR()
        parser.AddParsedSubObject(hidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        Return cell
    End Function

End Class
End Namespace
