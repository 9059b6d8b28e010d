Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class emr_eyeexamwithrights_aspx
    Inherits Global.EMR_EyeExamWithRights

    ''' <summary>
    ''' Builds the drop-down ddladdAccR and stores it in the page field of the same name. No items
    ''' are added here, so the list renders with no options unless items are put into ddladdAccR
    ''' after this runs. DebuggerNonUserCode makes the debugger step over this method, as it does
    ''' for every builder in this class. The method returns the same instance the field now holds,
    ''' so the caller and the page share one object.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlddladdAccR() As DropDownList
        Dim built As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ' The field is assigned before any property is set, so the page field and the control
        ' placed in the tree are one object. Each new instantiation of the template runs this
        ' again and re-points the field at a fresh instance.
        ddladdAccR = ctrl
        ctrl.TemplateControl = Me
        ' The stylesheet-theme skin is applied first, so the ID, AutoPostBack and class values set
        ' below override anything the skin sets for the same properties.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddladdAccR"
        ' With AutoPostBack off, changing the selection does not submit the form. The chosen value
        ' reaches the server only with the next postback raised by some other control.
        ctrl.AutoPostBack = False
        ' Written through IAttributeAccessor, the value goes into the raw attribute collection and
        ' renders as the HTML class attribute, giving the list the dropdownh CSS class.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        built = ctrl
        Return built
    End Function

    ''' <summary>
    ''' Builds the hidden input hdntxtsphPmtL and stores it in the matching page field. A hidden
    ''' input shows nothing, but its value is posted with the form, so whatever is written into it
    ''' before submit is what the field exposes on the next request.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlhdntxtsphPmtL() As HtmlInputHidden
        Dim built As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtsphPmtL = ctrl
        ctrl.TemplateControl = Me
        ' The type attribute is written straight into the attribute collection, and the input
        ' still renders as type hidden.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtsphPmtL"
        built = ctrl
        Return built
    End Function

    ''' <summary>
    ''' Builds hdntxtcylPmtL in the same way as hdntxtsphPmtL: a hidden input stored in its page
    ''' field whose value travels with each form post.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlhdntxtcylPmtL() As HtmlInputHidden
        Dim built As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtcylPmtL = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtcylPmtL"
        built = ctrl
        Return built
    End Function

    ''' <summary>
    ''' Builds the text box txtaxisAccL and stores it in the page field. Input is capped at three
    ''' characters and each keystroke passes through the page script NumbersOnly. An entry such as
    ''' 90 or 180 fits, but the browser stops a fourth character, so 1800 cannot be typed.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControltxtaxisAccL() As HtmlInputText
        Dim built As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtaxisAccL = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ' The Name value differs from the ID. The page field and FindControl lookups go by the ID
        ' txtaxisAccL.
        ctrl.Name = "txtaxispowerL2"
        ctrl.ID = "txtaxisAccL"
        ' MaxLength renders as the maxlength attribute, so the limit is applied in the browser. A
        ' posted value is not checked again here.
        ctrl.MaxLength = 3
        ' The handler returns the result of NumbersOnly(event). A false return from a keypress
        ' handler cancels that key, so rejected characters never reach the box.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        ' The inline 50-pixel width keeps the three-character box narrow inside its table cell.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        built = ctrl
        Return built
    End Function

    ''' <summary>
    ''' Builds ddlvisionAccL in the same order as the other drop-downs: field assignment, skin, ID,
    ''' AutoPostBack off, then the dropdownh class. No items are added in this method.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlddlvisionAccL() As DropDownList
        Dim built As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ddlvisionAccL = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlvisionAccL"
        ctrl.AutoPostBack = False
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        built = ctrl
        Return built
    End Function

    ''' <summary>
    ''' Builds the hidden input hdntxtaddPMTL. Its value exists only to be posted with the form, and
    ''' the page field is reassigned each time this builder runs.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlhdntxtaddPMTL() As HtmlInputHidden
        Dim built As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtaddPMTL = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtaddPMTL"
        built = ctrl
        Return built
    End Function

    ''' <summary>
    ''' Builds ddladdAccL in the same sequence as ddladdAccR. The skin is applied before the
    ''' explicit values so those values win, and it renders as an empty, non-posting list with the
    ''' dropdownh class.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlddladdAccL() As DropDownList
        Dim built As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ddladdAccL = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddladdAccL"
        ctrl.AutoPostBack = False
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        built = ctrl
        Return built
    End Function

    ''' <summary>
    ''' Builds the text input txtservice. It takes up to 50 characters and uses the dropdownh CSS
    ''' class, the same class the drop-downs here use, plus a 4px top margin.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControltxtservice() As HtmlInputText
        Dim built As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtservice = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtservice"
        ctrl.ID = "txtservice"
        ' The 50-character limit is applied by the browser, which truncates longer typing. A value
        ' posted by other means is not limited here.
        ctrl.MaxLength = 50
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 4px")
        built = ctrl
        Return built
    End Function

    ''' <summary>
    ''' Builds the text area txtadvice with one row, 20 columns and a 500-character limit applied in
    ''' the browser, and stores it in the page field.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControltxtadvice() As HtmlTextArea
        Dim built As HtmlTextArea
        Dim ctrl As HtmlTextArea = New HtmlTextArea()
        txtadvice = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "txtadvice"
        ' The CSS width of 80% set below takes precedence over Cols in the rendered layout.
        ctrl.Cols = 20
        ' maxlength is set as a raw attribute on the textarea, so only the browser enforces it.
        ' The server receives whatever is posted.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("maxlength", "500")
        ctrl.Name = "txtadvice"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 80%; height: 45px; margin-top: 3px;")
        ' Rows is 1, but the 45px CSS height set above decides the visible height.
        ctrl.Rows = 1
        built = ctrl
        Return built
    End Function

    ''' <summary>
    ''' Fills the content template of updPanel1. The template machinery calls this method with the
    ''' container as __ctrl, and the method appends static markup and controls to that container
    ''' strictly in render order. The literal pieces open and close table rows and cells across
    ''' calls, so each control lands between the exact fragments around it. Reordering, removing or
    ''' inserting an AddParsedSubObject call moves a control into a different cell or leaves tags
    ''' unbalanced. Each run builds new controls and re-points the page fields at them.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control197(ByVal __ctrl As Control)
        Dim hdnkeyvalueCtl As HtmlInputHidden
        Dim ddlpupilReactionRCtl, ddlpupilreactionLCtl As DropDownList
        Dim tblretinoscopyCtl, tblarm1Ctl, tbliop11Ctl As HtmlTable
        Dim hdntxtsphPowerRCtl, hdntxtcylpowerRCtl As HtmlInputHidden
        Dim txtaxispowerRCtl As HtmlInputText
        Dim ddlvisionpowerRCtl As DropDownList
        Dim hdntxtaddPGPRCtl, hdnChangedCtl As HtmlInputHidden
        Dim ddladdPGPRCtl As DropDownList
        Dim hdntxtsphpowerLCtl, hdntxtcylpowerLCtl As HtmlInputHidden
        Dim txtaxispowerLCtl As HtmlInputText
        Dim ddlvisionpowerLCtl As DropDownList
        Dim hdntxtaddPGPLCtl As HtmlInputHidden
        Dim ddladdPGPLCtl, ddlvisionaidedsphRCtl, ddlvisionaidedcylRCtl, ddlvisionaidedPHRCtl As DropDownList
        Dim hidModeCtl As HtmlInputHidden
        Dim ddlvisionaidedsphLCtl, ddlvisionaidedcylLCtl, ddlvisionaidedPHLCtl As DropDownList
        Dim hdntxtsphAccRCtl, hdntxtcylAccRCtl As HtmlInputHidden
        Dim txtaxisSCRCtl As HtmlInputText
        Dim ddlvisionSCRCtl As DropDownList
        Dim hdntxtaddAccRCtl As HtmlInputHidden
        Dim ddladdSCRCtl As DropDownList
        Dim hdntxtsphAccLCtl, hidEyeCodeCtl, hdntxtcylAccLCtl As HtmlInputHidden
        Dim txtaxisSCLCtl As HtmlInputText
        Dim ddlvisionSCLCtl As DropDownList
        Dim hdntxtaddAccLCtl As HtmlInputHidden
        Dim ddladdSCLCtl, ddlvisionunaidedsphRCtl, ddlvisionunaidedcylRCtl, ddlvisionunaidedPHRCtl, ddlvisionunaidedsphLCtl, ddlvisionunaidedcylLCtl As DropDownList
        Dim hdnPrevEyecodeCtl As HtmlInputHidden
        Dim ddlvisionunaidedPHLCtl As DropDownList
        Dim hdntxtsphSCRCtl, hdntxtcylSCRCtl As HtmlInputHidden
        Dim txtaxisPmtRCtl As HtmlInputText
        Dim ddlvisionPmtRCtl As DropDownList
        Dim hdntxtaddSCRCtl As HtmlInputHidden
        Dim ddladdPMTRCtl As DropDownList
        Dim hdntxtsphSCLCtl, hdntxtcylSCLCtl As HtmlInputHidden
        Dim txtaxisPmtLCtl As HtmlInputText
        Dim ddlcovertestRCtl, ddlvisionPmtLCtl As DropDownList
        Dim hdntxtaddSCLCtl As HtmlInputHidden
        Dim ddladdPMTLCtl As DropDownList
        Dim txtdrugfordilationCtl, txtpgdurationCtl As HtmlInputText
        Dim ddlPgdurationCtl As HtmlSelect
        Dim txtATRCtl, ddlATRCtl, txtATLCtl, ddlATLCtl As HtmlInputText
        Dim ddlcovertestLCtl As DropDownList
        Dim hdntxtsphPmtRCtl, hdntxtcylPmtRCtl As HtmlInputHidden
        Dim txtaxisAccRCtl As HtmlInputText
        Dim ddlvisionAccRCtl As DropDownList
        Dim hdntxtaddPMTRCtl As HtmlInputHidden
        Dim ddladdAccRCtl As DropDownList
        Dim hdntxtsphPmtLCtl, hdntxtcylPmtLCtl As HtmlInputHidden
        Dim txtaxisAccLCtl As HtmlInputText
        Dim ddlvisionAccLCtl, ddlocularmoveRCtl As DropDownList
        Dim hdntxtaddPMTLCtl As HtmlInputHidden
        Dim ddladdAccLCtl As DropDownList
        Dim txtserviceCtl As HtmlInputText
        Dim txtadviceCtl As HtmlTextArea
        Dim ddlocularmoveLCtl As DropDownList
        ' Children are added through IParserAccessor, so they are appended to the container's
        ' child list in the same way parsed markup would be.
        Dim parser As IParserAccessor = __ctrl
        ' Opens the outer full-width table and its first cell, which holds the hidden state inputs
        ' added next.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    " & vbCrLf & "                    <table style=""width: 100%"">" & vbCrLf & "                        <tr>" & vbCrLf & "                            <td>" & vbCrLf & "                                "))
        ' The five hidden inputs come first, so they render inside that first cell before any
        ' visible row.
        hdnkeyvalueCtl = __BuildControlhdnkeyvalue()
        parser.AddParsedSubObject(hdnkeyvalueCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        hdnChangedCtl = __BuildControlhdnChanged()
        parser.AddParsedSubObject(hdnChangedCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        hidModeCtl = __BuildControlhidMode()
        parser.AddParsedSubObject(hidModeCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        hidEyeCodeCtl = __BuildControlhidEyeCode()
        parser.AddParsedSubObject(hidEyeCodeCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        hdnPrevEyecodeCtl = __BuildControlhdnPrevEyecode()
        parser.AddParsedSubObject(hdnPrevEyecodeCtl)
        ' CreateResourceBasedLiteralControl reads a block of static markup from the page's
        ' embedded resource by offset and length, and the final True marks the block as
        ' ASCII-only. Each such block keeps its position in the sequence just like an inline
        ' literal.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(65112, 664, True))
        ' The R and L drop-downs of each pair are separated only by a whitespace literal, with no
        ' tag between them, so both render in the same cell.
        ddlcovertestRCtl = __BuildControlddlcovertestR()
        parser.AddParsedSubObject(ddlcovertestRCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        ddlcovertestLCtl = __BuildControlddlcovertestL()
        parser.AddParsedSubObject(ddlcovertestLCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(65776, 340, True))
        ddlocularmoveRCtl = __BuildControlddlocularmoveR()
        parser.AddParsedSubObject(ddlocularmoveRCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        ddlocularmoveLCtl = __BuildControlddlocularmoveL()
        parser.AddParsedSubObject(ddlocularmoveLCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(66116, 421, True))
        ddlpupilReactionRCtl = __BuildControlddlpupilReactionR()
        parser.AddParsedSubObject(ddlpupilReactionRCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        ddlpupilreactionLCtl = __BuildControlddlpupilreactionL()
        parser.AddParsedSubObject(ddlpupilreactionLCtl)
        ' Closes two div blocks and opens a half-width floated div that receives the tables built
        ' next.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </div>" & vbCrLf & "                                            </div>" & vbCrLf & "                                            <div style=""float: left; width: 50%"">" & vbCrLf & "                                                "))
        tblretinoscopyCtl = __BuildControltblretinoscopy()
        parser.AddParsedSubObject(tblretinoscopyCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(66537, 291, True))
        tblarm1Ctl = __BuildControltblarm1()
        parser.AddParsedSubObject(tblarm1Ctl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            "))
        tbliop11Ctl = __BuildControltbliop11()
        parser.AddParsedSubObject(tbliop11Ctl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(66828, 3003, True))
        hdntxtsphPowerRCtl = __BuildControlhdntxtsphPowerR()
        parser.AddParsedSubObject(hdntxtsphPowerRCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(69831, 366, True))
        hdntxtcylpowerRCtl = __BuildControlhdntxtcylpowerR()
        parser.AddParsedSubObject(hdntxtcylpowerRCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(70197, 360, True))
        txtaxispowerRCtl = __BuildControltxtaxispowerR()
        parser.AddParsedSubObject(txtaxispowerRCtl)
        ' Closes the cell holding the axis box and opens a centred cell with class style1 for the
        ' vision drop-down. In these literals the R controls sit in style1 cells and the L
        ' controls in style2 cells.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td align=""center"" class=""style1"">" & vbCrLf & "                                                        "))
        ddlvisionpowerRCtl = __BuildControlddlvisionpowerR()
        parser.AddParsedSubObject(ddlvisionpowerRCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(70557, 418, True))
        hdntxtaddPGPRCtl = __BuildControlhdntxtaddPGPR()
        parser.AddParsedSubObject(hdntxtaddPGPRCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(70975, 359, True))
        ddladdPGPRCtl = __BuildControlddladdPGPR()
        parser.AddParsedSubObject(ddladdPGPRCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(71334, 512, True))
        hdntxtsphpowerLCtl = __BuildControlhdntxtsphpowerL()
        parser.AddParsedSubObject(hdntxtsphpowerLCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(71846, 366, True))
        hdntxtcylpowerLCtl = __BuildControlhdntxtcylpowerL()
        parser.AddParsedSubObject(hdntxtcylpowerLCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(72212, 366, True))
        txtaxispowerLCtl = __BuildControltxtaxispowerL()
        parser.AddParsedSubObject(txtaxispowerLCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td align=""center"" class=""style2"">" & vbCrLf & "                                                        "))
        ddlvisionpowerLCtl = __BuildControlddlvisionpowerL()
        parser.AddParsedSubObject(ddlvisionpowerLCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(72578, 405, True))
        hdntxtaddPGPLCtl = __BuildControlhdntxtaddPGPL()
        parser.AddParsedSubObject(hdntxtaddPGPLCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(72983, 311, True))
        ddladdPGPLCtl = __BuildControlddladdPGPL()
        parser.AddParsedSubObject(ddladdPGPLCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(73294, 1907, True))
        ddlvisionaidedsphRCtl = __BuildControlddlvisionaidedsphR()
        parser.AddParsedSubObject(ddlvisionaidedsphRCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style1"">" & vbCrLf & "                                            "))
        ddlvisionaidedcylRCtl = __BuildControlddlvisionaidedcylR()
        parser.AddParsedSubObject(ddlvisionaidedcylRCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(75201, 350, True))
        ddlvisionaidedPHRCtl = __BuildControlddlvisionaidedPHR()
        parser.AddParsedSubObject(ddlvisionaidedPHRCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(75551, 410, True))
        ddlvisionaidedsphLCtl = __BuildControlddlvisionaidedsphL()
        parser.AddParsedSubObject(ddlvisionaidedsphLCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style2"">" & vbCrLf & "                                            "))
        ddlvisionaidedcylLCtl = __BuildControlddlvisionaidedcylL()
        parser.AddParsedSubObject(ddlvisionaidedcylLCtl)
        ' Writes a non-breaking space into the current cell, then opens another style2 cell and
        ' writes the text OS directly before the ddlvisionaidedPHL drop-down.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            &nbsp;" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style2"">" & vbCrLf & "                                            OS"))
        ddlvisionaidedPHLCtl = __BuildControlddlvisionaidedPHL()
        parser.AddParsedSubObject(ddlvisionaidedPHLCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(75961, 2603, True))
        ' In each row group, the hidden inputs carry one name suffix and the axis box and
        ' drop-downs after them carry another; for example, hdntxtsphAccR and hdntxtcylAccR are
        ' followed by txtaxisSCR. The pairing on screen comes from their position in this
        ' sequence, not from the names.
        hdntxtsphAccRCtl = __BuildControlhdntxtsphAccR()
        parser.AddParsedSubObject(hdntxtsphAccRCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(78564, 316, True))
        hdntxtcylAccRCtl = __BuildControlhdntxtcylAccR()
        parser.AddParsedSubObject(hdntxtcylAccRCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(78880, 310, True))
        txtaxisSCRCtl = __BuildControltxtaxisSCR()
        parser.AddParsedSubObject(txtaxisSCRCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style1"">" & vbCrLf & "                                            "))
        ddlvisionSCRCtl = __BuildControlddlvisionSCR()
        parser.AddParsedSubObject(ddlvisionSCRCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(79190, 527, True))
        hdntxtaddAccRCtl = __BuildControlhdntxtaddAccR()
        parser.AddParsedSubObject(hdntxtaddAccRCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style1"">" & vbCrLf & "                                            "))
        ddladdSCRCtl = __BuildControlddladdSCR()
        parser.AddParsedSubObject(ddladdSCRCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(79717, 416, True))
        hdntxtsphAccLCtl = __BuildControlhdntxtsphAccL()
        parser.AddParsedSubObject(hdntxtsphAccLCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(80133, 316, True))
        hdntxtcylAccLCtl = __BuildControlhdntxtcylAccL()
        parser.AddParsedSubObject(hdntxtcylAccLCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(80449, 316, True))
        txtaxisSCLCtl = __BuildControltxtaxisSCL()
        parser.AddParsedSubObject(txtaxisSCLCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style2"">" & vbCrLf & "                                            "))
        ddlvisionSCLCtl = __BuildControlddlvisionSCL()
        parser.AddParsedSubObject(ddlvisionSCLCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(80765, 388, True))
        hdntxtaddAccLCtl = __BuildControlhdntxtaddAccL()
        parser.AddParsedSubObject(hdntxtaddAccLCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(81153, 310, True))
        ddladdSCLCtl = __BuildControlddladdSCL()
        parser.AddParsedSubObject(ddladdSCLCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(81463, 1869, True))
        ddlvisionunaidedsphRCtl = __BuildControlddlvisionunaidedsphR()
        parser.AddParsedSubObject(ddlvisionunaidedsphRCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style1"">" & vbCrLf & "                                            "))
        ddlvisionunaidedcylRCtl = __BuildControlddlvisionunaidedcylR()
        parser.AddParsedSubObject(ddlvisionunaidedcylRCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(83332, 350, True))
        ddlvisionunaidedPHRCtl = __BuildControlddlvisionunaidedPHR()
        parser.AddParsedSubObject(ddlvisionunaidedPHRCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(83682, 410, True))
        ddlvisionunaidedsphLCtl = __BuildControlddlvisionunaidedsphL()
        parser.AddParsedSubObject(ddlvisionunaidedsphLCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style2"">" & vbCrLf & "                                            "))
        ddlvisionunaidedcylLCtl = __BuildControlddlvisionunaidedcylL()
        parser.AddParsedSubObject(ddlvisionunaidedcylLCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            &nbsp;" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style2"">" & vbCrLf & "                                            OS"))
        ddlvisionunaidedPHLCtl = __BuildControlddlvisionunaidedPHL()
        parser.AddParsedSubObject(ddlvisionunaidedPHLCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(84092, 2590, True))
        hdntxtsphSCRCtl = __BuildControlhdntxtsphSCR()
        parser.AddParsedSubObject(hdntxtsphSCRCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(86682, 317, True))
        hdntxtcylSCRCtl = __BuildControlhdntxtcylSCR()
        parser.AddParsedSubObject(hdntxtcylSCRCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(86999, 311, True))
        txtaxisPmtRCtl = __BuildControltxtaxisPmtR()
        parser.AddParsedSubObject(txtaxisPmtRCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style1"">" & vbCrLf & "                                            "))
        ddlvisionPmtRCtl = __BuildControlddlvisionPmtR()
        parser.AddParsedSubObject(ddlvisionPmtRCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(87310, 346, True))
        hdntxtaddSCRCtl = __BuildControlhdntxtaddSCR()
        parser.AddParsedSubObject(hdntxtaddSCRCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(87656, 311, True))
        ddladdPMTRCtl = __BuildControlddladdPMTR()
        parser.AddParsedSubObject(ddladdPMTRCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(87967, 416, True))
        hdntxtsphSCLCtl = __BuildControlhdntxtsphSCL()
        parser.AddParsedSubObject(hdntxtsphSCLCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(88383, 317, True))
        hdntxtcylSCLCtl = __BuildControlhdntxtcylSCL()
        parser.AddParsedSubObject(hdntxtcylSCLCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(88700, 317, True))
        txtaxisPmtLCtl = __BuildControltxtaxisPmtL()
        parser.AddParsedSubObject(txtaxisPmtLCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style2"">" & vbCrLf & "                                            "))
        ddlvisionPmtLCtl = __BuildControlddlvisionPmtL()
        parser.AddParsedSubObject(ddlvisionPmtLCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(89017, 388, True))
        hdntxtaddSCLCtl = __BuildControlhdntxtaddSCL()
        parser.AddParsedSubObject(hdntxtaddSCLCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(89405, 312, True))
        ddladdPMTLCtl = __BuildControlddladdPMTL()
        parser.AddParsedSubObject(ddladdPMTLCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(89717, 945, True))
        txtdrugfordilationCtl = __BuildControltxtdrugfordilation()
        parser.AddParsedSubObject(txtdrugfordilationCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(90662, 374, True))
        txtpgdurationCtl = __BuildControltxtpgduration()
        parser.AddParsedSubObject(txtpgdurationCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            "))
        ' ddlPgduration is an HtmlSelect rather than a DropDownList, so it is a plain HTML select
        ' control, unlike the other lists here.
        ddlPgdurationCtl = __BuildControlddlPgduration()
        parser.AddParsedSubObject(ddlPgdurationCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(91036, 1031, True))
        ' ddlATR and ddlATL are declared as HtmlInputText despite their names, so they render as
        ' text inputs, not lists.
        txtATRCtl = __BuildControltxtATR()
        parser.AddParsedSubObject(txtATRCtl)
        ' The unit text mmHg is written right after txtATR, inside the same cell, before that cell
        ' closes.
        parser.AddParsedSubObject(New LiteralControl("mmHg" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            "))
        ddlATRCtl = __BuildControlddlATR()
        parser.AddParsedSubObject(ddlATRCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(92067, 558, True))
        txtATLCtl = __BuildControltxtATL()
        parser.AddParsedSubObject(txtATLCtl)
        parser.AddParsedSubObject(New LiteralControl("mmHg" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td>" & vbCrLf & "                                            "))
        ddlATLCtl = __BuildControlddlATL()
        parser.AddParsedSubObject(ddlATLCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(92625, 2931, True))
        ' The last row group follows the same order as the groups above, first for R and then for
        ' L: sph hidden, cyl hidden, axis text box, vision drop-down, add hidden, add drop-down.
        hdntxtsphPmtRCtl = __BuildControlhdntxtsphPmtR()
        parser.AddParsedSubObject(hdntxtsphPmtRCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(95556, 363, True))
        hdntxtcylPmtRCtl = __BuildControlhdntxtcylPmtR()
        parser.AddParsedSubObject(hdntxtcylPmtRCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(95919, 311, True))
        txtaxisAccRCtl = __BuildControltxtaxisAccR()
        parser.AddParsedSubObject(txtaxisAccRCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style1"">" & vbCrLf & "                                            "))
        ddlvisionAccRCtl = __BuildControlddlvisionAccR()
        parser.AddParsedSubObject(ddlvisionAccRCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(96230, 346, True))
        hdntxtaddPMTRCtl = __BuildControlhdntxtaddPMTR()
        parser.AddParsedSubObject(hdntxtaddPMTRCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(96576, 312, True))
        ddladdAccRCtl = __BuildControlddladdAccR()
        parser.AddParsedSubObject(ddladdAccRCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(96888, 416, True))
        hdntxtsphPmtLCtl = __BuildControlhdntxtsphPmtL()
        parser.AddParsedSubObject(hdntxtsphPmtLCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(97304, 317, True))
        hdntxtcylPmtLCtl = __BuildControlhdntxtcylPmtL()
        parser.AddParsedSubObject(hdntxtcylPmtLCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(97621, 317, True))
        txtaxisAccLCtl = __BuildControltxtaxisAccL()
        parser.AddParsedSubObject(txtaxisAccLCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style2"">" & vbCrLf & "                                            "))
        ddlvisionAccLCtl = __BuildControlddlvisionAccL()
        parser.AddParsedSubObject(ddlvisionAccLCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(97938, 571, True))
        hdntxtaddPMTLCtl = __BuildControlhdntxtaddPMTL()
        parser.AddParsedSubObject(hdntxtaddPMTLCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style2"">" & vbCrLf & "                                            "))
        ddladdAccLCtl = __BuildControlddladdAccL()
        parser.AddParsedSubObject(ddladdAccLCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(98509, 719, True))
        ' The service box and advice area are the last controls added. Only one static resource
        ' block follows them.
        txtserviceCtl = __BuildControltxtservice()
        parser.AddParsedSubObject(txtserviceCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(99228, 586, True))
        txtadviceCtl = __BuildControltxtadvice()
        parser.AddParsedSubObject(txtadviceCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(99814, 268, True))
    End Sub

    ''' <summary>
    ''' Builds updPanel1 and gives it the template above as its ContentTemplate. The template does
    ''' not run here; the panel instantiates it later, so fields such as ddladdAccR stay Nothing
    ''' until that happens.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlupdPanel1() As UpdatePanel
        Dim built As UpdatePanel
        Dim ctrl As UpdatePanel = New UpdatePanel()
        updPanel1 = ctrl
        ' CompiledTemplateBuilder wraps __BuildControl__control197 as an ITemplate. Instantiating
        ' the template calls that method with the panel's content container.
        ctrl.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control197))
        ctrl.ID = "updPanel1"
        ' In Conditional mode, this panel's content is refreshed in a partial postback only when
        ' its own triggers or child controls cause it, or when Update is called on it. It is not
        ' refreshed on every asynchronous postback of the page.
        ctrl.UpdateMode = UpdatePanelUpdateMode.Conditional
        built = ctrl
        Return built
    End Function

    ''' <summary>
    ''' Builds the div tab1 and stores it in the page field. The div holds updPanel1 between two
    ''' whitespace literals.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControltab1() As HtmlGenericControl
        Dim built As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        tab1 = ctrl
        ctrl.ID = "tab1"
        ' display: none hides the tab at first render, so it shows only if that style is changed
        ' later, for example by client script. min-height reserves 380px once it is shown. The
        ' line break and indentation inside the style string count as whitespace to the browser.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "min-height: 380px; width: 98%; display: none;" & vbCrLf & "            margin-left: 18px;")
        Dim panel As UpdatePanel
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        ' The panel is built here and added as a child of the div, so the update panel renders
        ' inside tab1.
        panel = __BuildControlupdPanel1()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        built = ctrl
        Return built
    End Function
End Class
End Namespace
