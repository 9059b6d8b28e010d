' Builds the server control tree for the eye examination page and renders its head, so that the
' page class it inherits can fill and read the controls. Each builder method creates one element,
' sets its ID and attributes, and stores it in the matching page field where one exists. It then
' returns the element to the builder one level up, which adds it as a child in document order. The
' head is written by a custom render method that mixes the built title and stylesheet links with
' byte ranges of a shared string resource and an encoded request value. The first constructor call
' fills shared resource and dependency data that every later instance reuses.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()> _
    Partial Public Class emr_eyeexamwithrights_aspx
        Inherits Global.EMR_EyeExamWithRights

        ''' <summary>
        ''' Shared by every instance of this page type. It becomes True once the first constructor
        ''' has loaded __stringResource and __fileDependencies, so later constructions skip that
        ''' block.
        ''' </summary>
        Private Shared __initialized As Boolean

        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub New()
            ' AppRelativeVirtualPath is instance state, so it is set on every construction rather
            ' than inside the one-time block below.
            Me.AppRelativeVirtualPath = "~/EMR/EyeExamWithRights.aspx"
            If Not __initialized Then
                ' Runs only for the first instance. The resource is held in a shared field and
                ' read by all later instances without being loaded again.
                __stringResource = Me.ReadStringResource()
                ' An upper bound of 1 gives a two-element array, indices 0 and 1, holding the
                ' markup file path and its code file path.
                Dim dependencies(1) As String
                dependencies(0) = "~/EMR/EyeExamWithRights.aspx"
                dependencies(1) = "~/EMR/EyeExamWithRights.aspx.vb"
                ' The wrapped dependency list goes into a shared field, so it is built once per
                ' type and not once per request.
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                ' Set last, after both shared fields are assigned, so the flag turns True only
                ' once both loads have returned without throwing.
                __initialized = True
            End If
            ' Lies outside the one-time block, so every construction sets the server script
            ' timeout again. The property value is measured in seconds.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False stops page methods such as Page_Load from being bound to events by name.
        ''' Any handler must be attached explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Creates the title with no text. Its only job is to supply the element that the head
        ''' renders at child index 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control2() As HtmlTitle
            Dim ctrl As New HtmlTitle()
            Return ctrl
        End Function

        ''' <summary>
        ''' Sets Href through the typed property, and sets rel and type through IAttributeAccessor,
        ''' which writes them as raw attributes. The other four link builders follow the same
        ''' pattern with a different Href.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control3() As HtmlLink
            Dim ctrl As New HtmlLink()
            ' The path is relative to the page folder, so from ~/EMR/EyeExamWithRights.aspx the
            ' value ../css/EMRPatientRecord.css points to the css folder under the application
            ' root.
            ctrl.Href = "../css/EMRPatientRecord.css"
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control4() As HtmlLink
            Dim ctrl As New HtmlLink()
            ' Added second among the links, so it becomes head child index 2.
            ctrl.Href = "../css/NSStyle.css"
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control5() As HtmlLink
            Dim ctrl As New HtmlLink()
            ' Added third among the links, so it becomes head child index 3.
            ctrl.Href = "../css/EMRStyle.css"
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control6() As HtmlLink
            Dim ctrl As New HtmlLink()
            ' Added fourth among the links, so it becomes head child index 4. It is the last child
            ' rendered before the first string resource chunk is written.
            ctrl.Href = "../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css"
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control7() As HtmlLink
            Dim ctrl As New HtmlLink()
            ' Added last, so it becomes head child index 5. __RenderHead1 renders it after the
            ' first resource chunk, not together with the other links.
            ctrl.Href = "../CSS/jquery.datetimepicker.css"
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        ''' <summary>
        ''' Children are added in a fixed order: title, then link1 to link5. This gives indices 0 to
        ''' 5, and __RenderHead1 reads the children by those fixed indices. Inserting, removing or
        ''' reordering a child here shifts the indices and changes what the render method writes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlHead1() As HtmlHead
            Dim ctrl As New HtmlHead("head")
            ' The element is stored in Head1 before its children are added, so page code can reach
            ' the head through that field.
            Head1 = ctrl
            ctrl.ID = "Head1"
            Dim title As HtmlTitle = __BuildControl__control2()
            Dim link1, link2, link3, link4, link5 As HtmlLink
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(title)
            link1 = __BuildControl__control3()
            parser.AddParsedSubObject(link1)
            link2 = __BuildControl__control4()
            parser.AddParsedSubObject(link2)
            link3 = __BuildControl__control5()
            parser.AddParsedSubObject(link3)
            link4 = __BuildControl__control6()
            parser.AddParsedSubObject(link4)
            link5 = __BuildControl__control7()
            parser.AddParsedSubObject(link5)
            ' Replaces default child rendering with __RenderHead1, so the head output is exactly
            ' what that method writes, in its order.
            ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderHead1))
            Return ctrl
        End Function

        ''' <summary>
        ''' Writes the head in this sequence. First come the title and first four links (indices 0
        ''' to 4), then resource bytes 0 to 635. Next comes the stylesheet link at index 5, then the
        ''' opening of an inline script whose pageLoad function tests the encoded OPIP value. Last
        ''' comes resource bytes 636 to 29785. The script text ends inside an open single-quoted
        ''' literal, and nothing else written in this method closes it, so the script continues in
        ''' the final resource chunk.
        ''' </summary>
        Private Sub __RenderHead1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            parameterContainer.Controls(0).RenderControl(__w)
            parameterContainer.Controls(1).RenderControl(__w)
            parameterContainer.Controls(2).RenderControl(__w)
            parameterContainer.Controls(3).RenderControl(__w)
            parameterContainer.Controls(4).RenderControl(__w)
            ' The arguments are writer, offset, size and an ASCII-only flag. Offset 0 with size
            ' 636 writes the first 636 bytes of the resource, and True marks that range as
            ' ASCII-only.
            Me.WriteUTF8ResourceString(__w, 0, 636, True)
            parameterContainer.Controls(5).RenderControl(__w)
            ' The written text ends with an opening single quote, so the next write lands inside a
            ' JavaScript string literal.
            __w.Write(vbCrLf & "    <script type=""text/javascript"">" & vbCrLf & vbCrLf & "        function pageLoad(sender, args) {           " & vbCrLf & "            if ('")
            ' Request("OPIP") checks the query string, form, cookies and server variables in that
            ' order. JavaScriptStringEncode escapes quotes, backslashes and control characters, so
            ' the value cannot end the single-quoted literal early. A missing key yields Nothing,
            ' which encodes to an empty string.
            __w.Write(System.Web.HttpUtility.JavaScriptStringEncode(Request("OPIP")))
            ' Offset 636 starts exactly where the first chunk ended (0 + 636). Size 29150 then
            ' runs through byte 29785, so the two chunks leave no gap or overlap between them.
            Me.WriteUTF8ResourceString(__w, 636, 29150, True)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlScriptManager1() As ScriptManager
            ' Kept in ScriptManager1 for page code. With a ScriptManager on the page, the client
            ' framework calls the pageLoad function written into the head after each full load and
            ' after each partial postback.
            Dim ctrl As New ScriptManager()
            ScriptManager1 = ctrl
            ctrl.ID = "ScriptManager1"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltabMainEntry() As HtmlGenericControl
            ' Each tab is an li that holds only a literal anchor to a hash. Eye Examination 1
            ' targets #tab2 and the next tab targets #tab1, so the tab order and the hash numbers
            ' do not run in step. The hash, not the position, decides which target a tab points
            ' at.
            Dim ctrl As New HtmlGenericControl("li")
            tabMainEntry = ctrl
            ctrl.ID = "tabMainEntry"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("<a href='#tab2'>Eye Examination 1</a>"))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltabDetailedEntry() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("li")
            tabDetailedEntry = ctrl
            ctrl.ID = "tabDetailedEntry"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("<a href='#tab1'>Eye Examination 2</a>"))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltabdialated() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("li")
            ' Stored in tabdialated, spelled as in the field name. The ID string must match that
            ' spelling for code that looks the element up by ID.
            tabdialated = ctrl
            ctrl.ID = "tabdialated"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("<a href='#tab3'>Dialated Eye Examination</a>"))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltabOtherProcdure() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("li")
            ' Field and ID both use the spelling tabOtherProcdure. Any lookup by ID must use it
            ' exactly.
            tabOtherProcdure = ctrl
            ctrl.ID = "tabOtherProcdure"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("<a href='#tab4'>Other Procedure</a>"))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltabPhysicalExam() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("li")
            ' The fifth tab targets #tab5, continuing the hash sequence that the third and fourth
            ' tabs use.
            tabPhysicalExam = ctrl
            ctrl.ID = "tabPhysicalExam"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("<a href='#tab5'>Physical Exam</a>"))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlTabSection() As HtmlGenericControl
            ' Children alternate between whitespace literals and li items. The five tabs therefore
            ' sit at child indices 1, 3, 5, 7 and 9, and the whitespace sits at the even indices 0
            ' to 10.
            Dim ctrl As New HtmlGenericControl("ul")
            TabSection = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "tabs")
            ctrl.ID = "TabSection"
            ' The style value contains a line break and indentation. These are kept inside the
            ' attribute value exactly as written.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "background-color: rgb(180, 180, 180);" & vbCrLf & "            margin-top: 0px; margin-bottom: 2px;")
            Dim mainEntry, detailedEntry, dialated, otherProcedure, physicalExam As HtmlGenericControl
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            mainEntry = __BuildControltabMainEntry()
            parser.AddParsedSubObject(mainEntry)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            detailedEntry = __BuildControltabDetailedEntry()
            parser.AddParsedSubObject(detailedEntry)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            dialated = __BuildControltabdialated()
            parser.AddParsedSubObject(dialated)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            otherProcedure = __BuildControltabOtherProcdure()
            parser.AddParsedSubObject(otherProcedure)
            ' This literal is two spaces wider than the others. It changes only the rendered
            ' whitespace before the last tab.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "              "))
            physicalExam = __BuildControltabPhysicalExam()
            parser.AddParsedSubObject(physicalExam)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control13() As HtmlTableCell
            ' Header row, first column: an empty cell whose 20% width and style15 class keep the
            ' label column aligned with the data rows below.
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "style15")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:20%;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            " & vbCrLf & "                                        "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control14() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            ' The LEFT header sits above column 1, where every data row places its L text area.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "text-align:center;font-weight:bold;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            LEFT" & vbCrLf & "                                        "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control15() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            ' The RIGHT header sits above column 2, where every data row places its R text area.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "text-align:center;font-weight:bold;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            RIGHT" & vbCrLf & "                                        "))
            Return ctrl
        End Function

        ''' <summary>
        ''' The Add order fixes the column order: empty cell at column 0, LEFT at column 1, RIGHT at
        ''' column 2.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control12(ByVal __ctrl As HtmlTableCellCollection)
            Dim emptyCell As HtmlTableCell = __BuildControl__control13()
            __ctrl.Add(emptyCell)
            Dim leftCell As HtmlTableCell = __BuildControl__control14()
            __ctrl.Add(leftCell)
            Dim rightCell As HtmlTableCell = __BuildControl__control15()
            __ctrl.Add(rightCell)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control11() As HtmlTableRow
            ' Passes ctrl.Cells to a Sub instead of returning cells, so each cell is added
            ' directly to this row's own collection. The same pattern builds every row.
            Dim ctrl As New HtmlTableRow()
            __BuildControl__control12(ctrl.Cells)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control18() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            ' Label column for the ANTERIOR SEGMENT row. The 20% width and style16 class match the
            ' other label cells, and the span adds a 2% left margin to the text.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:20%;text-align:left;")
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "style16")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                         <span style=""margin-left:2%;"">ANTERIOR SEGMENT</span>  " & vbCrLf & "                                        "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltxtAntSegmentL() As HtmlTextArea
            Dim ctrl As New HtmlTextArea()
            ' Stored in txtAntSegmentL so page code can read or set its value through the field.
            ' The ID gives it a stable name in posted form data.
            txtAntSegmentL = ctrl
            ctrl.ID = "txtAntSegmentL"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "style21")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control19() As HtmlTableCell
            ' The left-eye cell sits under the LEFT header at 42% width. The text area is added
            ' between two whitespace literals, so it is child index 1 of the cell.
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:42%;")
            Dim textArea As HtmlTextArea
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            textArea = __BuildControltxtAntSegmentL()
            parser.AddParsedSubObject(textArea)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                          " & vbCrLf & "                                        "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltxtAntSegmentR() As HtmlTextArea
            Dim ctrl As New HtmlTextArea()
            ' The right-eye counterpart, stored in txtAntSegmentR with the same style21 class as
            ' the left area.
            txtAntSegmentR = ctrl
            ctrl.ID = "txtAntSegmentR"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "style21")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control20() As HtmlTableCell
            ' The right-eye cell sits under RIGHT. Its layout matches the left cell, so the text
            ' area is also at child index 1.
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:42%;")
            Dim textArea As HtmlTextArea
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                             "))
            textArea = __BuildControltxtAntSegmentR()
            parser.AddParsedSubObject(textArea)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                          " & vbCrLf & "                                        "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Adds the label, left and right cells in that order, matching the header's empty, LEFT
        ''' and RIGHT columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control17(ByVal __ctrl As HtmlTableCellCollection)
            Dim labelCell As HtmlTableCell = __BuildControl__control18()
            __ctrl.Add(labelCell)
            Dim leftCell As HtmlTableCell = __BuildControl__control19()
            __ctrl.Add(leftCell)
            Dim rightCell As HtmlTableCell = __BuildControl__control20()
            __ctrl.Add(rightCell)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control16() As HtmlTableRow
            ' The ANTERIOR SEGMENT row, second in the table after the header row.
            Dim ctrl As New HtmlTableRow()
            __BuildControl__control17(ctrl.Cells)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control23() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            ' Label cell for the LENS row, built the same way as the ANTERIOR SEGMENT label.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:20%;text-align:left;")
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "style16")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                          <span style=""margin-left:2%;"">LENS</span>  " & vbCrLf & "                                        "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltxtLensL() As HtmlTextArea
            Dim ctrl As New HtmlTextArea()
            ' Stored in txtLensL. Page code reads the left lens entry through this field.
            txtLensL = ctrl
            ctrl.ID = "txtLensL"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "style21")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control24() As HtmlTableCell
            ' The left LENS cell, at 42% width, with its text area at child index 1.
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:42%;")
            Dim textArea As HtmlTextArea
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                              "))
            textArea = __BuildControltxtLensL()
            parser.AddParsedSubObject(textArea)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                         " & vbCrLf & "                                        "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltxtLensR() As HtmlTextArea
            Dim ctrl As New HtmlTextArea()
            ' Stored in txtLensR. Page code reads the right lens entry through this field.
            txtLensR = ctrl
            ctrl.ID = "txtLensR"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "style21")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control25() As HtmlTableCell
            ' The right LENS cell, laid out like the left one.
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:42%;")
            Dim textArea As HtmlTextArea
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                              "))
            textArea = __BuildControltxtLensR()
            parser.AddParsedSubObject(textArea)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                           " & vbCrLf & "                                        "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Adds the LENS label, left and right cells in the same column order as the header.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control22(ByVal __ctrl As HtmlTableCellCollection)
            Dim labelCell As HtmlTableCell = __BuildControl__control23()
            __ctrl.Add(labelCell)
            Dim leftCell As HtmlTableCell = __BuildControl__control24()
            __ctrl.Add(leftCell)
            Dim rightCell As HtmlTableCell = __BuildControl__control25()
            __ctrl.Add(rightCell)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control21() As HtmlTableRow
            ' The LENS row, built by the same two-step row pattern as the other rows.
            Dim ctrl As New HtmlTableRow()
            __BuildControl__control22(ctrl.Cells)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control28() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:20%;text-align:left;")
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "style16")
            Dim parser As IParserAccessor = ctrl
            ' This label literal opens with an extra blank line before the span, unlike the first
            ' two labels. It changes only the rendered whitespace, not the text.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            " & vbCrLf & "                                             <span style=""margin-left:2%;"">EXTRAOCULAR MOVEMENT</span>  " & vbCrLf & "                                        "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltxtOcularMoveL() As HtmlTextArea
            Dim ctrl As New HtmlTextArea()
            ' Stored in txtOcularMoveL. The L suffix again marks the text area placed under the
            ' LEFT header.
            txtOcularMoveL = ctrl
            ctrl.ID = "txtOcularMoveL"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "style21")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control29() As HtmlTableCell
            ' The left EXTRAOCULAR MOVEMENT cell, with its text area at child index 1.
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:42%;")
            Dim textArea As HtmlTextArea
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                              "))
            textArea = __BuildControltxtOcularMoveL()
            parser.AddParsedSubObject(textArea)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                         " & vbCrLf & "                                        "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltxtOcularMoveR() As HtmlTextArea
            Dim ctrl As New HtmlTextArea()
            ' Stored in txtOcularMoveR, the text area placed under the RIGHT header.
            txtOcularMoveR = ctrl
            ctrl.ID = "txtOcularMoveR"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "style21")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control30() As HtmlTableCell
            ' The right EXTRAOCULAR MOVEMENT cell, laid out like the left one.
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:42%;")
            Dim textArea As HtmlTextArea
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                              "))
            textArea = __BuildControltxtOcularMoveR()
            parser.AddParsedSubObject(textArea)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                           " & vbCrLf & "                                        "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Adds the EXTRAOCULAR MOVEMENT label, left and right cells in header column order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control27(ByVal __ctrl As HtmlTableCellCollection)
            Dim labelCell As HtmlTableCell = __BuildControl__control28()
            __ctrl.Add(labelCell)
            Dim leftCell As HtmlTableCell = __BuildControl__control29()
            __ctrl.Add(leftCell)
            Dim rightCell As HtmlTableCell = __BuildControl__control30()
            __ctrl.Add(rightCell)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control26() As HtmlTableRow
            ' The EXTRAOCULAR MOVEMENT row, assembled by passing its Cells collection to the Sub
            ' above.
            Dim ctrl As New HtmlTableRow()
            __BuildControl__control27(ctrl.Cells)
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control33() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:20%;text-align:left;")
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "style16")
            Dim parser As IParserAccessor = ctrl
            ' The label text is written as it appears in the literal. Like the previous label, it
            ' starts with a blank line before the span.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                           " & vbCrLf & "                                             <span style=""margin-left:2%;"">FUNDAS EXAMINATION(DILATED)</span>  " & vbCrLf & "                                        "))
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControltxtFudasDilatedL() As HtmlTextArea
            Dim ctrl As New HtmlTextArea()
            ' Stored in txtFudasDilatedL. Page code reaches the left-column entry for this row
            ' through that field name.
            txtFudasDilatedL = ctrl
            ctrl.ID = "txtFudasDilatedL"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "style21")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control34() As HtmlTableCell
            ' The left cell for the dilated examination row. It has the same 42% width and
            ' whitespace-wrapped text area as the other left cells, so the text area is child
            ' index 1.
            Dim ctrl As New HtmlTableCell("td")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:42%;")
            Dim textArea As HtmlTextArea
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                              "))
            textArea = __BuildControltxtFudasDilatedL()
            parser.AddParsedSubObject(textArea)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                         " & vbCrLf & "                                        "))
            Return ctrl
        End Function
    End Class
End Namespace
