Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class emr_eyeexamwithrights_aspx
    Inherits Global.EMR_EyeExamWithRights

    ''' <summary>
    ''' Builds the hidden input hdntxtcylPmtRDial and stores it in the page field of the same name
    ''' before anything else is set, so the field and the control in the tree are one instance.
    ''' Every call makes a new control, so the field always points at the one built most recently.
    ''' DebuggerNonUserCode makes the debugger step over this and every other builder in this class.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtcylPmtRDial() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim builtControl As New HtmlInputHidden()
        Me.hdntxtcylPmtRDial = builtControl
        builtControl.TemplateControl = Me
        ' CType is a widening cast to the interface. The type attribute is written straight into
        ' the attribute collection, and the input still renders as hidden.
        CType(builtControl, IAttributeAccessor).SetAttribute("type", "hidden")
        builtControl.ID = "hdntxtcylPmtRDial"
        result = builtControl
        Return result
    End Function

    ''' <summary>
    ''' Builds the text box txtaxisAccRDial, which takes at most three characters, with keystrokes
    ''' passed through the page script NumbersOnly. The Name string txtaxispowerR2 is set separately
    ''' from the ID. The page field and ID lookups use txtaxisAccRDial.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtaxisAccRDial() As HtmlInputText
        Dim result As HtmlInputText
        Dim builtControl As New HtmlInputText()
        Me.txtaxisAccRDial = builtControl
        builtControl.TemplateControl = Me
        CType(builtControl, IAttributeAccessor).SetAttribute("type", "text")
        builtControl.Name = "txtaxispowerR2"
        builtControl.ID = "txtaxisAccRDial"
        ' maxlength 3: typing 175 fits, but a fourth digit is refused by the browser. A posted
        ' value is not checked again here.
        builtControl.MaxLength = 3
        ' The keypress handler returns NumbersOnly's result. A false return cancels the key, so
        ' whether a character is accepted depends entirely on that script.
        CType(builtControl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        ' The fixed 50px width matches the axis boxes of the other row groups.
        CType(builtControl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        result = builtControl
        Return result
    End Function

    ''' <summary>
    ''' Builds ddlvisionAccRDial and stores it in the page field. No items are added here, so the
    ''' list renders empty unless items are added to the field after it is built.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionAccRDial() As DropDownList
        Dim result As DropDownList
        Dim builtControl As New DropDownList()
        Me.ddlvisionAccRDial = builtControl
        builtControl.TemplateControl = Me
        ' The skin is applied before the ID, AutoPostBack and class are set, so those explicit
        ' values override any skin values for the same properties.
        builtControl.ApplyStyleSheetSkin(Me)
        builtControl.ID = "ddlvisionAccRDial"
        ' AutoPostBack is off, so a change of selection stays in the browser until some other
        ' control posts the form.
        builtControl.AutoPostBack = False
        CType(builtControl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        result = builtControl
        Return result
    End Function

    ''' <summary>
    ''' Builds the hidden input hdntxtaddPMTRDial. Its value is only carried with the form on
    ''' postback and is read back through the page field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtaddPMTRDial() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim builtControl As New HtmlInputHidden()
        Me.hdntxtaddPMTRDial = builtControl
        builtControl.TemplateControl = Me
        CType(builtControl, IAttributeAccessor).SetAttribute("type", "hidden")
        builtControl.ID = "hdntxtaddPMTRDial"
        result = builtControl
        Return result
    End Function

    ''' <summary>
    ''' Builds ddladdAccRDial with the same steps and order as ddlvisionAccRDial: an empty,
    ''' non-posting list with the dropdownh class.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddladdAccRDial() As DropDownList
        Dim result As DropDownList
        Dim builtControl As New DropDownList()
        Me.ddladdAccRDial = builtControl
        builtControl.TemplateControl = Me
        builtControl.ApplyStyleSheetSkin(Me)
        builtControl.ID = "ddladdAccRDial"
        builtControl.AutoPostBack = False
        CType(builtControl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        result = builtControl
        Return result
    End Function

    ''' <summary>
    ''' Builds the hidden input hdntxtsphPmtLDial and stores it in its page field. The value
    ''' round-trips with each form post.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtsphPmtLDial() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim builtControl As New HtmlInputHidden()
        Me.hdntxtsphPmtLDial = builtControl
        builtControl.TemplateControl = Me
        CType(builtControl, IAttributeAccessor).SetAttribute("type", "hidden")
        builtControl.ID = "hdntxtsphPmtLDial"
        result = builtControl
        Return result
    End Function

    ''' <summary>
    ''' Builds the hidden input hdntxtcylPmtLDial, following the same pattern as the other hidden
    ''' inputs in this file.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtcylPmtLDial() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim builtControl As New HtmlInputHidden()
        Me.hdntxtcylPmtLDial = builtControl
        builtControl.TemplateControl = Me
        CType(builtControl, IAttributeAccessor).SetAttribute("type", "hidden")
        builtControl.ID = "hdntxtcylPmtLDial"
        result = builtControl
        Return result
    End Function

    ''' <summary>
    ''' Builds the text box txtaxisAccLDial: three characters at most, filtered through NumbersOnly,
    ''' and 50px wide. Its Name string txtaxispowerL2 is the same one set on txtaxisAccL in the
    ''' detailed-entry builders, while the IDs differ.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtaxisAccLDial() As HtmlInputText
        Dim result As HtmlInputText
        Dim builtControl As New HtmlInputText()
        Me.txtaxisAccLDial = builtControl
        builtControl.TemplateControl = Me
        CType(builtControl, IAttributeAccessor).SetAttribute("type", "text")
        builtControl.Name = "txtaxispowerL2"
        builtControl.ID = "txtaxisAccLDial"
        builtControl.MaxLength = 3
        CType(builtControl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        CType(builtControl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        result = builtControl
        Return result
    End Function

    ''' <summary>
    ''' Builds ddlvisionAccLDial: the skin first, then the ID, no postback on change, and the
    ''' dropdownh class. No items are added here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionAccLDial() As DropDownList
        Dim result As DropDownList
        Dim builtControl As New DropDownList()
        Me.ddlvisionAccLDial = builtControl
        builtControl.TemplateControl = Me
        builtControl.ApplyStyleSheetSkin(Me)
        builtControl.ID = "ddlvisionAccLDial"
        builtControl.AutoPostBack = False
        CType(builtControl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        result = builtControl
        Return result
    End Function

    ''' <summary>
    ''' Builds the hidden input hdntxtaddPMTLDial and stores it in its page field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtaddPMTLDial() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim builtControl As New HtmlInputHidden()
        Me.hdntxtaddPMTLDial = builtControl
        builtControl.TemplateControl = Me
        CType(builtControl, IAttributeAccessor).SetAttribute("type", "hidden")
        builtControl.ID = "hdntxtaddPMTLDial"
        result = builtControl
        Return result
    End Function

    ''' <summary>
    ''' Builds ddladdAccLDial in the same sequence as ddladdAccRDial.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddladdAccLDial() As DropDownList
        Dim result As DropDownList
        Dim builtControl As New DropDownList()
        Me.ddladdAccLDial = builtControl
        builtControl.TemplateControl = Me
        builtControl.ApplyStyleSheetSkin(Me)
        builtControl.ID = "ddladdAccLDial"
        builtControl.AutoPostBack = False
        CType(builtControl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        result = builtControl
        Return result
    End Function

    ''' <summary>
    ''' Builds the text input txtserviceDial. It takes up to 50 characters and uses the dropdownh
    ''' class with a 4px top margin. Its Name string txtservice is the one also set on txtservice,
    ''' while its ID txtserviceDial stays distinct for server lookups.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtserviceDial() As HtmlInputText
        Dim result As HtmlInputText
        Dim builtControl As New HtmlInputText()
        Me.txtserviceDial = builtControl
        builtControl.TemplateControl = Me
        CType(builtControl, IAttributeAccessor).SetAttribute("type", "text")
        builtControl.Name = "txtservice"
        builtControl.ID = "txtserviceDial"
        ' The browser applies the 50-character limit. A value posted by other means is not limited
        ' here.
        builtControl.MaxLength = 50
        CType(builtControl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        CType(builtControl, IAttributeAccessor).SetAttribute("style", "margin-top: 4px")
        result = builtControl
        Return result
    End Function

    ''' <summary>
    ''' Builds the text area txtadviceDial with the same layout as txtadvice: one row, 20 columns, a
    ''' 500-character browser limit, and Name txtadvice with a distinct ID.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtadviceDial() As HtmlTextArea
        Dim result As HtmlTextArea
        Dim builtControl As New HtmlTextArea()
        Me.txtadviceDial = builtControl
        builtControl.TemplateControl = Me
        builtControl.ID = "txtadviceDial"
        ' The CSS width of 80% set below takes precedence over Cols in the rendered layout, and
        ' the 45px height outweighs Rows = 1.
        builtControl.Cols = 20
        ' maxlength is a raw attribute on the textarea, so only the browser enforces it.
        CType(builtControl, IAttributeAccessor).SetAttribute("maxlength", "500")
        builtControl.Name = "txtadvice"
        CType(builtControl, IAttributeAccessor).SetAttribute("style", "width: 80%; height: 45px; margin-top: 3px;")
        builtControl.Rows = 1
        result = builtControl
        Return result
    End Function

    ''' <summary>
    ''' Fills the content template of UpdatePanel3. The container arrives as ctrl, and static markup
    ''' blocks and controls are appended to it strictly in render order. Literal fragments open and
    ''' close rows and cells between the controls, so each control's position in this sequence
    ''' decides which cell it renders in. Moving, adding or dropping one AddParsedSubObject call
    ''' shifts controls across cells or leaves tags unbalanced. Each run creates new controls and
    ''' reassigns the page fields.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control51(ByVal ctrl As System.Web.UI.Control)
        Dim table1Control As HtmlTable
        Dim txtaxisSCRDialControl As HtmlInputText
        Dim ddlvisionSCRDialControl As DropDownList
        Dim hdntxtaddAccRDialControl As HtmlInputHidden
        Dim ddladdSCRDialControl As DropDownList
        Dim hdntxtsphAccLDialControl, hdntxtcylAccLDialControl As HtmlInputHidden
        Dim txtaxisSCLControl As HtmlInputText
        Dim ddlvisionSCLDialControl As DropDownList
        Dim hdntxtaddAccLDialControl As HtmlInputHidden
        Dim ddladdSCLDialControl As DropDownList
        Dim hdnDialArmSphODControl, hdntxtsphSCRDialControl, hdntxtcylSCRDialControl As HtmlInputHidden
        Dim txtaxisPmtRDialControl As HtmlInputText
        Dim ddlvisionPmtRDialControl As DropDownList
        Dim hdntxtaddSCRDialControl As HtmlInputHidden
        Dim ddladdPMTRDialControl As DropDownList
        Dim hdntxtsphSCLDialControl, hdntxtcylSCLDialControl As HtmlInputHidden
        Dim txtaxisPmtLDialControl As HtmlInputText
        Dim ddlvisionPmtLDialControl As DropDownList
        Dim hdnDialArmCylODControl, hdntxtaddSCLDialControl As HtmlInputHidden
        Dim ddladdPMTLDialControl, ddlvisionunaidedsphRDialControl, ddlvisionunaidedcylRDialControl, ddlvisionunaidedPHRDialControl, ddlvisionunaidedsphLDialControl, ddlvisionunaidedcylLDialControl, ddlvisionunaidedPHLDialControl As DropDownList
        Dim hdntxtsphPmtRDialControl, hdntxtcylPmtRDialControl As HtmlInputHidden
        Dim txtDialArmAxisODControl, txtaxisAccRDialControl As HtmlInputText
        Dim ddlvisionAccRDialControl As DropDownList
        Dim hdntxtaddPMTRDialControl As HtmlInputHidden
        Dim ddladdAccRDialControl As DropDownList
        Dim hdntxtsphPmtLDialControl, hdntxtcylPmtLDialControl As HtmlInputHidden
        Dim txtaxisAccLDialControl As HtmlInputText
        Dim ddlvisionAccLDialControl As DropDownList
        Dim hdntxtaddPMTLDialControl As HtmlInputHidden
        Dim ddladdAccLDialControl As DropDownList
        Dim hdnDialArmSphOSControl As HtmlInputHidden
        Dim txtserviceDialControl As HtmlInputText
        Dim txtadviceDialControl As HtmlTextArea
        Dim hdnDialArmCylOSControl As HtmlInputHidden
        Dim txtDialArmAxisOSControl As HtmlInputText
        Dim hdntxtsphAccRDialControl, hdntxtcylAccRDialControl As HtmlInputHidden
        ' IParserAccessor appends each child as parsed markup would be, at the end of the
        ' container's child list.
        Dim parser As IParserAccessor = ctrl
        ' The first resource block comes before Table1. CreateResourceBasedLiteralControl reads
        ' markup from the page's embedded resource by offset and length, and True marks the block
        ' as ASCII-only.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31060, 452, True))
        table1Control = __BuildControlTable1()
        parser.AddParsedSubObject(table1Control)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31512, 1823, True))
        ' The six DialArm controls follow in this order: sph hidden, cyl hidden and axis text box
        ' for OD, then the same three for OS, each separated by a resource block.
        hdnDialArmSphODControl = __BuildControlhdnDialArmSphOD()
        parser.AddParsedSubObject(hdnDialArmSphODControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(33335, 324, True))
        hdnDialArmCylODControl = __BuildControlhdnDialArmCylOD()
        parser.AddParsedSubObject(hdnDialArmCylODControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(33659, 318, True))
        txtDialArmAxisODControl = __BuildControltxtDialArmAxisOD()
        parser.AddParsedSubObject(txtDialArmAxisODControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(33977, 540, True))
        hdnDialArmSphOSControl = __BuildControlhdnDialArmSphOS()
        parser.AddParsedSubObject(hdnDialArmSphOSControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(34517, 324, True))
        hdnDialArmCylOSControl = __BuildControlhdnDialArmCylOS()
        parser.AddParsedSubObject(hdnDialArmCylOSControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(34841, 322, True))
        txtDialArmAxisOSControl = __BuildControltxtDialArmAxisOS()
        parser.AddParsedSubObject(txtDialArmAxisOSControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(35163, 2786, True))
        ' From here the row groups repeat one order: sph hidden, cyl hidden, axis text box, vision
        ' drop-down, add hidden, add drop-down, first for R then for L. The hidden inputs named
        ' Acc here sit before the axis box named SC, so the pairing comes from position, not from
        ' names.
        hdntxtsphAccRDialControl = __BuildControlhdntxtsphAccRDial()
        parser.AddParsedSubObject(hdntxtsphAccRDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(37949, 320, True))
        hdntxtcylAccRDialControl = __BuildControlhdntxtcylAccRDial()
        parser.AddParsedSubObject(hdntxtcylAccRDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(38269, 314, True))
        txtaxisSCRDialControl = __BuildControltxtaxisSCRDial()
        parser.AddParsedSubObject(txtaxisSCRDialControl)
        ' Closes the axis cell and opens a centred style1 cell. R controls go in style1 cells and
        ' L controls in style2 cells throughout these literals.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style1"">" & vbCrLf & "                                            "))
        ddlvisionSCRDialControl = __BuildControlddlvisionSCRDial()
        parser.AddParsedSubObject(ddlvisionSCRDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(38583, 531, True))
        hdntxtaddAccRDialControl = __BuildControlhdntxtaddAccRDial()
        parser.AddParsedSubObject(hdntxtaddAccRDialControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style1"">" & vbCrLf & "                                            "))
        ddladdSCRDialControl = __BuildControlddladdSCRDial()
        parser.AddParsedSubObject(ddladdSCRDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(39114, 416, True))
        hdntxtsphAccLDialControl = __BuildControlhdntxtsphAccLDial()
        parser.AddParsedSubObject(hdntxtsphAccLDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(39530, 320, True))
        hdntxtcylAccLDialControl = __BuildControlhdntxtcylAccLDial()
        parser.AddParsedSubObject(hdntxtcylAccLDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(39850, 320, True))
        ' The builder name repeats txtaxisSCL, and its result is held in txtaxisSCLControl, the
        ' one local in this sequence without the Dial suffix.
        txtaxisSCLControl = __BuildControltxtaxisSCLtxtaxisSCL()
        parser.AddParsedSubObject(txtaxisSCLControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style2"">" & vbCrLf & "                                            "))
        ddlvisionSCLDialControl = __BuildControlddlvisionSCLDial()
        parser.AddParsedSubObject(ddlvisionSCLDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(40170, 388, True))
        hdntxtaddAccLDialControl = __BuildControlhdntxtaddAccLDial()
        parser.AddParsedSubObject(hdntxtaddAccLDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(40558, 314, True))
        ddladdSCLDialControl = __BuildControlddladdSCLDial()
        parser.AddParsedSubObject(ddladdSCLDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(40872, 2637, True))
        hdntxtsphSCRDialControl = __BuildControlhdntxtsphSCRDial()
        parser.AddParsedSubObject(hdntxtsphSCRDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(43509, 321, True))
        hdntxtcylSCRDialControl = __BuildControlhdntxtcylSCRDial()
        parser.AddParsedSubObject(hdntxtcylSCRDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(43830, 315, True))
        txtaxisPmtRDialControl = __BuildControltxtaxisPmtRDial()
        parser.AddParsedSubObject(txtaxisPmtRDialControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style1"">" & vbCrLf & "                                            "))
        ddlvisionPmtRDialControl = __BuildControlddlvisionPmtRDial()
        parser.AddParsedSubObject(ddlvisionPmtRDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(44145, 346, True))
        hdntxtaddSCRDialControl = __BuildControlhdntxtaddSCRDial()
        parser.AddParsedSubObject(hdntxtaddSCRDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(44491, 315, True))
        ddladdPMTRDialControl = __BuildControlddladdPMTRDial()
        parser.AddParsedSubObject(ddladdPMTRDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(44806, 416, True))
        hdntxtsphSCLDialControl = __BuildControlhdntxtsphSCLDial()
        parser.AddParsedSubObject(hdntxtsphSCLDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(45222, 321, True))
        hdntxtcylSCLDialControl = __BuildControlhdntxtcylSCLDial()
        parser.AddParsedSubObject(hdntxtcylSCLDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(45543, 321, True))
        txtaxisPmtLDialControl = __BuildControltxtaxisPmtLDial()
        parser.AddParsedSubObject(txtaxisPmtLDialControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style2"">" & vbCrLf & "                                            "))
        ddlvisionPmtLDialControl = __BuildControlddlvisionPmtLDial()
        parser.AddParsedSubObject(ddlvisionPmtLDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(45864, 388, True))
        hdntxtaddSCLDialControl = __BuildControlhdntxtaddSCLDial()
        parser.AddParsedSubObject(hdntxtaddSCLDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(46252, 316, True))
        ddladdPMTLDialControl = __BuildControlddladdPMTLDial()
        parser.AddParsedSubObject(ddladdPMTLDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(46568, 1855, True))
        ' Six unaided drop-downs follow. The sph and cyl lists for each side sit in adjacent
        ' centred cells, with a resource block before each PH list.
        ddlvisionunaidedsphRDialControl = __BuildControlddlvisionunaidedsphRDial()
        parser.AddParsedSubObject(ddlvisionunaidedsphRDialControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style1"">" & vbCrLf & "                                            "))
        ddlvisionunaidedcylRDialControl = __BuildControlddlvisionunaidedcylRDial()
        parser.AddParsedSubObject(ddlvisionunaidedcylRDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(48423, 350, True))
        ddlvisionunaidedPHRDialControl = __BuildControlddlvisionunaidedPHRDial()
        parser.AddParsedSubObject(ddlvisionunaidedPHRDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(48773, 410, True))
        ddlvisionunaidedsphLDialControl = __BuildControlddlvisionunaidedsphLDial()
        parser.AddParsedSubObject(ddlvisionunaidedsphLDialControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style2"">" & vbCrLf & "                                            "))
        ddlvisionunaidedcylLDialControl = __BuildControlddlvisionunaidedcylLDial()
        parser.AddParsedSubObject(ddlvisionunaidedcylLDialControl)
        ' Writes a non-breaking space, then opens a style2 cell and writes the text OS immediately
        ' before ddlvisionunaidedPHLDial.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            &nbsp;" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style2"">" & vbCrLf & "                                            OS"))
        ddlvisionunaidedPHLDialControl = __BuildControlddlvisionunaidedPHLDial()
        parser.AddParsedSubObject(ddlvisionunaidedPHLDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(49183, 2574, True))
        ' The last row group uses hidden inputs named Pmt before the axis box named Acc, in the
        ' same six-control order as above.
        hdntxtsphPmtRDialControl = __BuildControlhdntxtsphPmtRDial()
        parser.AddParsedSubObject(hdntxtsphPmtRDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(51757, 367, True))
        hdntxtcylPmtRDialControl = __BuildControlhdntxtcylPmtRDial()
        parser.AddParsedSubObject(hdntxtcylPmtRDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(52124, 315, True))
        txtaxisAccRDialControl = __BuildControltxtaxisAccRDial()
        parser.AddParsedSubObject(txtaxisAccRDialControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style1"">" & vbCrLf & "                                            "))
        ddlvisionAccRDialControl = __BuildControlddlvisionAccRDial()
        parser.AddParsedSubObject(ddlvisionAccRDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(52439, 346, True))
        hdntxtaddPMTRDialControl = __BuildControlhdntxtaddPMTRDial()
        parser.AddParsedSubObject(hdntxtaddPMTRDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(52785, 316, True))
        ddladdAccRDialControl = __BuildControlddladdAccRDial()
        parser.AddParsedSubObject(ddladdAccRDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(53101, 416, True))
        hdntxtsphPmtLDialControl = __BuildControlhdntxtsphPmtLDial()
        parser.AddParsedSubObject(hdntxtsphPmtLDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(53517, 321, True))
        hdntxtcylPmtLDialControl = __BuildControlhdntxtcylPmtLDial()
        parser.AddParsedSubObject(hdntxtcylPmtLDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(53838, 321, True))
        txtaxisAccLDialControl = __BuildControltxtaxisAccLDial()
        parser.AddParsedSubObject(txtaxisAccLDialControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style2"">" & vbCrLf & "                                            "))
        ddlvisionAccLDialControl = __BuildControlddlvisionAccLDial()
        parser.AddParsedSubObject(ddlvisionAccLDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(54159, 575, True))
        hdntxtaddPMTLDialControl = __BuildControlhdntxtaddPMTLDial()
        parser.AddParsedSubObject(hdntxtaddPMTLDialControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style2"">" & vbCrLf & "                                            "))
        ddladdAccLDialControl = __BuildControlddladdAccLDial()
        parser.AddParsedSubObject(ddladdAccLDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(54734, 719, True))
        ' The service box and advice area are the last controls in the template, each followed by
        ' a static resource block.
        txtserviceDialControl = __BuildControltxtserviceDial()
        parser.AddParsedSubObject(txtserviceDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(55453, 586, True))
        txtadviceDialControl = __BuildControltxtadviceDial()
        parser.AddParsedSubObject(txtadviceDialControl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(56039, 268, True))
    End Sub

    ''' <summary>
    ''' Builds UpdatePanel3 and attaches the template above. The template runs only when the panel
    ''' instantiates it, so the Dial fields stay Nothing until then.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUpdatePanel3() As UpdatePanel
        Dim result As UpdatePanel
        Dim builtControl As New UpdatePanel()
        Me.UpdatePanel3 = builtControl
        ' CompiledTemplateBuilder turns __BuildControl__control51 into an ITemplate. Instantiating
        ' the template calls that method with the panel's content container.
        builtControl.ContentTemplate = CType(New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control51)), ITemplate)
        builtControl.ID = "UpdatePanel3"
        ' In Conditional mode, this panel is re-rendered in a partial postback only when its own
        ' triggers or children cause it, or when Update is called on it.
        builtControl.UpdateMode = UpdatePanelUpdateMode.Conditional
        result = builtControl
        Return result
    End Function

    ''' <summary>
    ''' Builds the div tab3, which holds UpdatePanel3 between two whitespace literals, and stores it
    ''' in the page field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltab3() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim builtControl As New HtmlGenericControl("div")
        Me.tab3 = builtControl
        builtControl.ID = "tab3"
        ' display: none keeps the tab hidden at first render, and min-height reserves 380px once
        ' the style is changed to show it. The line break inside the string is plain whitespace to
        ' CSS.
        CType(builtControl, IAttributeAccessor).SetAttribute("style", "min-height: 380px; width: 98%; display: none;" & vbCrLf & "            margin-left: 18px;")
        Dim panelControl As UpdatePanel
        Dim parser As IParserAccessor = builtControl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        panelControl = __BuildControlUpdatePanel3()
        ' The panel is added as a child of the div, so UpdatePanel3 renders inside tab3.
        parser.AddParsedSubObject(panelControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        result = builtControl
        Return result
    End Function

    ''' <summary>
    ''' Builds the text box txtSchimerTestOD: at most three characters, keystrokes filtered through
    ''' NumbersOnly, and 70% of its container's width. Name and ID are both txtSchimerTestOD.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtSchimerTestOD() As HtmlInputText
        Dim result As HtmlInputText
        Dim builtControl As New HtmlInputText()
        Me.txtSchimerTestOD = builtControl
        builtControl.TemplateControl = Me
        CType(builtControl, IAttributeAccessor).SetAttribute("type", "text")
        builtControl.Name = "txtSchimerTestOD"
        builtControl.ID = "txtSchimerTestOD"
        ' Three characters allow entries such as 15 or 100. The browser applies the limit, and a
        ' posted value is not checked again here.
        builtControl.MaxLength = 3
        CType(builtControl, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        CType(builtControl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        result = builtControl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtSchimerTestOS with the same limits and filter as txtSchimerTestOD.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtSchimerTestOS() As HtmlInputText
        Dim result As HtmlInputText
        Dim builtControl As New HtmlInputText()
        Me.txtSchimerTestOS = builtControl
        builtControl.TemplateControl = Me
        CType(builtControl, IAttributeAccessor).SetAttribute("type", "text")
        builtControl.Name = "txtSchimerTestOS"
        builtControl.ID = "txtSchimerTestOS"
        builtControl.MaxLength = 3
        CType(builtControl, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        CType(builtControl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        result = builtControl
        Return result
    End Function

    ''' <summary>
    ''' Builds the text box txtConealSensOD, which takes up to 15 characters. It has no keypress
    ''' handler, so any character can be typed.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtConealSensOD() As HtmlInputText
        Dim result As HtmlInputText
        Dim builtControl As New HtmlInputText()
        Me.txtConealSensOD = builtControl
        builtControl.TemplateControl = Me
        CType(builtControl, IAttributeAccessor).SetAttribute("type", "text")
        builtControl.Name = "txtConealSensOD"
        builtControl.ID = "txtConealSensOD"
        builtControl.MaxLength = 15
        CType(builtControl, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        result = builtControl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtConealSensOS, matching txtConealSensOD: 15 characters and no key filter.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtConealSensOS() As HtmlInputText
        Dim result As HtmlInputText
        Dim builtControl As New HtmlInputText()
        Me.txtConealSensOS = builtControl
        builtControl.TemplateControl = Me
        CType(builtControl, IAttributeAccessor).SetAttribute("type", "text")
        builtControl.Name = "txtConealSensOS"
        builtControl.ID = "txtConealSensOS"
        builtControl.MaxLength = 15
        CType(builtControl, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        result = builtControl
        Return result
    End Function

    ''' <summary>
    ''' Builds the text box txtTonoOM, 15 characters wide with no key filter, at 70% width.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtTonoOM() As HtmlInputText
        Dim result As HtmlInputText
        Dim builtControl As New HtmlInputText()
        Me.txtTonoOM = builtControl
        builtControl.TemplateControl = Me
        CType(builtControl, IAttributeAccessor).SetAttribute("type", "text")
        builtControl.Name = "txtTonoOM"
        builtControl.ID = "txtTonoOM"
        builtControl.MaxLength = 15
        CType(builtControl, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        result = builtControl
        Return result
    End Function

    ''' <summary>
    ''' Builds the text box txtTonoCT with the same 15-character, unfiltered setup as txtTonoOM.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtTonoCT() As HtmlInputText
        Dim result As HtmlInputText
        Dim builtControl As New HtmlInputText()
        Me.txtTonoCT = builtControl
        builtControl.TemplateControl = Me
        CType(builtControl, IAttributeAccessor).SetAttribute("type", "text")
        builtControl.Name = "txtTonoCT"
        builtControl.ID = "txtTonoCT"
        builtControl.MaxLength = 15
        CType(builtControl, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        result = builtControl
        Return result
    End Function

    ''' <summary>
    ''' Builds the text box txtTonoNPC. It takes up to six characters, carries the NumTxt1 CSS
    ''' class, and passes keystrokes through NumbersOnly, so only keys that script accepts are
    ''' entered.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtTonoNPC() As HtmlInputText
        Dim result As HtmlInputText
        Dim builtControl As New HtmlInputText()
        Me.txtTonoNPC = builtControl
        builtControl.TemplateControl = Me
        CType(builtControl, IAttributeAccessor).SetAttribute("type", "text")
        builtControl.Name = "txtTonoNPC"
        builtControl.ID = "txtTonoNPC"
        builtControl.MaxLength = 6
        ' NumTxt1 is written as the raw class attribute. The inline width set next applies on top
        ' of whatever that class defines.
        CType(builtControl, IAttributeAccessor).SetAttribute("class", "NumTxt1")
        CType(builtControl, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        CType(builtControl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        result = builtControl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtTonoNPL, matching txtTonoNPC: six characters, the NumTxt1 class and the
    ''' NumbersOnly key filter.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtTonoNPL() As HtmlInputText
        Dim result As HtmlInputText
        Dim builtControl As New HtmlInputText()
        Me.txtTonoNPL = builtControl
        builtControl.TemplateControl = Me
        CType(builtControl, IAttributeAccessor).SetAttribute("type", "text")
        builtControl.Name = "txtTonoNPL"
        builtControl.ID = "txtTonoNPL"
        builtControl.MaxLength = 6
        CType(builtControl, IAttributeAccessor).SetAttribute("class", "NumTxt1")
        CType(builtControl, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        CType(builtControl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        result = builtControl
        Return result
    End Function

End Class
End Namespace
