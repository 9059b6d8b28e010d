Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class emr_eyeexamwithrights_aspx
    Inherits Global.EMR_EyeExamWithRights

    ''' <summary>
    ''' Builds this eye-exam page's form controls for its R and L columns: hidden inputs,
    ''' three-character numeric text boxes, drop-down lists, two pairs of AT text boxes and a
    ''' duration field with its unit selector. Each builder other than the ListItem ones follows the
    ''' same steps. It creates the control, stores it in the matching page field, makes this page
    ''' its TemplateControl, sets the ID and rendered attributes, and returns the control.
    ''' ddlPgduration is the only composite: its builder calls the six ListItem builders in a fixed
    ''' order, and that order becomes the option order. The builders share no state beyond the page
    ''' fields they fill, so each field refers to a live control only after its builder has run.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtaddAccR() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ' The field is assigned before any property is set, so the field and the returned control
        ' are the same instance and every setting made below is visible through either reference.
        hdntxtaddAccR = ctrl
        ' Making the page the TemplateControl records it as the template that owns this control,
        ' even before the control is placed anywhere in the control tree.
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtaddAccR"
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds one drop-down list with no items of its own, so whatever it offers has to be added to
    ''' it after construction.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddladdSCR() As DropDownList
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ddladdSCR = ctrl
        ctrl.TemplateControl = Me
        ' The stylesheet skin is applied before ID, AutoPostBack and the class attribute are set,
        ' so those explicit settings take precedence over any matching values the skin supplies.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddladdSCR"
        ' With AutoPostBack off, changing the selection sends nothing to the server; the chosen
        ' value arrives only with the next ordinary form submission.
        ctrl.AutoPostBack = False
        ' The class goes in through the attribute accessor and is rendered as written, so the
        ' dropdownh styling comes from the page's stylesheet and not from CssClass.
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtsphAccL() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtsphAccL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtsphAccL"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtcylAccL() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtcylAccL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtcylAccL"
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds one of the numeric entry boxes; the sibling builders for txtaxisPmtR, txtaxisPmtL and
    ''' txtaxisAccR differ only in ID, Name and the order in which they add attributes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaxisSCL() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtaxisSCL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ' For an HtmlInputText, the Name getter returns the control's UniqueID and the setter
        ' stores nothing, so the posted field is named from the ID path and not from
        ' txtaxispowerL0.
        ctrl.Name = "txtaxispowerL0"
        ctrl.ID = "txtaxisSCL"
        ' MaxLength caps the box at three characters, so "180" fits and a fourth digit cannot be
        ' typed in the browser; the server gets no such limit from this setting alone.
        ctrl.MaxLength = 3
        ' Returning the handler's result from onkeypress lets NumbersOnly cancel a keystroke: a
        ' false result stops that character from being entered.
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Same construction as the other dropdownh lists, with its own ID and field.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionSCL() As DropDownList
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ddlvisionSCL = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlvisionSCL"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtaddAccL() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtaddAccL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtaddAccL"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddladdSCL() As DropDownList
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ddladdSCL = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddladdSCL"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' The unaided lists get a percentage width instead of a class attribute, so they stretch with
    ''' their container.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionunaidedsphR() As DropDownList
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ddlvisionunaidedsphR = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlvisionunaidedsphR"
        ctrl.AutoPostBack = False
        ' A Unit of 86.0 with UnitType.Percentage renders as a width of 86%, so in a 200-pixel
        ' cell the list is about 172 pixels wide.
        Dim width As Unit = New Unit(86.0R, UnitType.Percentage)
        ctrl.Width = width
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionunaidedcylR() As DropDownList
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ddlvisionunaidedcylR = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlvisionunaidedcylR"
        ctrl.AutoPostBack = False
        Dim width As Unit = New Unit(86.0R, UnitType.Percentage)
        ctrl.Width = width
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' The unaided PH lists are styled by the dropdownuav class rather than by the 86% width given
    ''' to their sph and cyl neighbours.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionunaidedPHR() As DropDownList
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ddlvisionunaidedPHR = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlvisionunaidedPHR"
        ctrl.AutoPostBack = False
        ' dropdownuav is a separate class name from dropdownh, so the two groups of lists can be
        ' styled apart in CSS.
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownuav")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionunaidedsphL() As DropDownList
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ddlvisionunaidedsphL = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlvisionunaidedsphL"
        ctrl.AutoPostBack = False
        Dim width As Unit = New Unit(86.0R, UnitType.Percentage)
        ctrl.Width = width
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionunaidedcylL() As DropDownList
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ddlvisionunaidedcylL = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlvisionunaidedcylL"
        ctrl.AutoPostBack = False
        Dim width As Unit = New Unit(86.0R, UnitType.Percentage)
        ctrl.Width = width
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionunaidedPHL() As DropDownList
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ddlvisionunaidedPHL = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlvisionunaidedPHL"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownuav")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Hidden inputs such as this one get no initial value here; they render with only their type
    ''' and ID-derived name until something assigns Value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtsphSCR() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtsphSCR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtsphSCR"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtcylSCR() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtcylSCR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtcylSCR"
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Same shape as txtaxisSCL, with style added before onkeypress; the order in which attributes
    ''' are set makes no difference to the keystroke filter.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaxisPmtR() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtaxisPmtR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ' As with the other HtmlInputText boxes, this Name value is not what gets rendered,
        ' because Name reports the UniqueID.
        ctrl.Name = "txtaxispowerR1"
        ctrl.ID = "txtaxisPmtR"
        ctrl.MaxLength = 3
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionPmtR() As DropDownList
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ddlvisionPmtR = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlvisionPmtR"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtaddSCR() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtaddSCR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtaddSCR"
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' The add drop-downs for both the SC and PMT rows share the dropdownh class and the
    ''' no-postback setting with the vision lists.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddladdPMTR() As DropDownList
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ddladdPMTR = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddladdPMTR"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtsphSCL() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtsphSCL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtsphSCL"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtcylSCL() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtcylSCL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtcylSCL"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaxisPmtL() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtaxisPmtL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtaxispowerL1"
        ctrl.ID = "txtaxisPmtL"
        ctrl.MaxLength = 3
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionPmtL() As DropDownList
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ddlvisionPmtL = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlvisionPmtL"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtaddSCL() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtaddSCL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtaddSCL"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddladdPMTL() As DropDownList
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ddladdPMTL = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddladdPMTL"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' A free-text box with no keystroke handler, so any characters are accepted up to the length
    ''' limit.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtdrugfordilation() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtdrugfordilation = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtdrugfordilation"
        ctrl.ID = "txtdrugfordilation"
        ' Fifteen characters is the browser-side limit; longer text can be entered only by
        ' bypassing the page, for example by posting the form directly.
        ctrl.MaxLength = 15
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 99%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' The duration amount box; its unit is chosen separately in ddlPgduration, so a full duration
    ''' is read from both controls together.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtpgduration() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtpgduration = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtcylpowerR6"
        ctrl.ID = "txtpgduration"
        ' Five characters allows a value such as "12.25"; a sixth keystroke is refused by the
        ' browser.
        ctrl.MaxLength = 5
        ' numDotOnly's return value decides whether each keystroke is kept, just as NumbersOnly
        ' does for the axis boxes.
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return numDotOnly(event)")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        ' min and max are written as plain attributes; browsers apply their built-in range checks
        ' only to types such as number or range, not to type text, so nothing is enforced by these
        ' two attributes on their own.
        CType(ctrl, IAttributeAccessor).SetAttribute("min", "-5")
        CType(ctrl, IAttributeAccessor).SetAttribute("max", "5")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the placeholder first option of ddlPgduration; it is the only one of the six items
    ''' marked Selected, so the list opens on it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control303() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        ' Value "0" separates the placeholder from the real units, which use "1" to "5", so a
        ' posted "0" means no unit was picked.
        item.Value = "0"
        item.Selected = True
        item.Text = "select"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' The unit items carry values 1 to 5 in the order they are added, so each item's value equals
    ''' its index in the list: Day(s) is at index 2 with value "2".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control304() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "1"
        item.Text = "Hour(s)"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control305() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "2"
        item.Text = "Day(s)"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control306() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "3"
        item.Text = "Week(s)"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control307() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "4"
        item.Text = "Month(s)"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control308() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "5"
        item.Text = "Year(s)"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Unlike the DropDownList builders, this one builds a plain HtmlSelect, so it gets no
    ''' stylesheet skin and sets its class and width purely as rendered attributes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlPgduration() As HtmlSelect
        Dim result As HtmlSelect
        Dim ctrl As HtmlSelect = New HtmlSelect()
        ddlPgduration = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "ddlPgduration"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        ' The inline 86% width matches the Unit width given to the unaided drop-downs, so this
        ' select lines up with them.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 86%;")
        ' As with HtmlInputText, HtmlSelect's Name reports the UniqueID and ignores assignment, so
        ' "D1" never reaches the rendered markup.
        ctrl.Name = "D1"
        Dim itemSelect As ListItem = __BuildControl__control303()
        Dim itemHours, itemDays, itemWeeks, itemMonths, itemYears As ListItem
        ' AddParsedSubObject on an HtmlSelect adds each ListItem to its Items collection, so the
        ' call order below fixes the option order.
        Dim parser As IParserAccessor = ctrl
        ' Worked order: select(0), Hour(s)(1), Day(s)(2), Week(s)(3), Month(s)(4), Year(s)(5);
        ' picking Week(s) posts the value "3".
        parser.AddParsedSubObject(itemSelect)
        itemHours = __BuildControl__control304()
        parser.AddParsedSubObject(itemHours)
        itemDays = __BuildControl__control305()
        parser.AddParsedSubObject(itemDays)
        itemWeeks = __BuildControl__control306()
        parser.AddParsedSubObject(itemWeeks)
        itemMonths = __BuildControl__control307()
        parser.AddParsedSubObject(itemMonths)
        itemYears = __BuildControl__control308()
        parser.AddParsedSubObject(itemYears)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' The AT text boxes use the iop1 class and the numDotOnly filter, while their ddlAT partners
    ''' use the iop class and no filter.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtATR() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtATR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtcylpowerR19"
        ctrl.ID = "txtATR"
        ctrl.MaxLength = 5
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return numDotOnly(event)")
        CType(ctrl, IAttributeAccessor).SetAttribute("min", "-5")
        CType(ctrl, IAttributeAccessor).SetAttribute("max", "5")
        ' iop1 names this box for CSS only; the range and keystroke behaviour come from the
        ' attributes above, not from the class.
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "iop1")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Despite its ddl prefix, ddlATR is a text input and not a list: it takes free text up to five
    ''' characters with no keystroke filter.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlATR() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        ddlATR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ' Setting Name to the same string as ID still has no effect on the rendered name, which
        ' comes from the UniqueID.
        ctrl.Name = "ddlATR"
        ctrl.ID = "ddlATR"
        ctrl.MaxLength = 5
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "iop")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Mirrors txtATR with its own ID and Name; the min, max, filter and class settings are
    ''' identical.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtATL() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtATL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtcylpowerR20"
        ctrl.ID = "txtATL"
        ctrl.MaxLength = 5
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return numDotOnly(event)")
        CType(ctrl, IAttributeAccessor).SetAttribute("min", "-5")
        CType(ctrl, IAttributeAccessor).SetAttribute("max", "5")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "iop1")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Mirrors ddlATR: a five-character text box with the iop class and no keystroke filter.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlATL() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        ddlATL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "ddlATL"
        ctrl.ID = "ddlATL"
        ctrl.MaxLength = 5
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "iop")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' The PmtR hidden fields follow the same empty hidden-input pattern as the SC and Acc ones.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtsphPmtR() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtsphPmtR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtsphPmtR"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtcylPmtR() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtcylPmtR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtcylPmtR"
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Third axis-style box, with the same three-character limit and NumbersOnly filter as the SC
    ''' and Pmt boxes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaxisAccR() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtaxisAccR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtaxispowerR2"
        ctrl.ID = "txtaxisAccR"
        ctrl.MaxLength = 3
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Acc vision list, built the same way as the SC and Pmt vision lists.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionAccR() As DropDownList
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ddlvisionAccR = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlvisionAccR"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' The last hidden input; like the others it only reserves a named hidden field whose value is
    ''' filled in after construction.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtaddPMTR() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtaddPMTR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtaddPMTR"
        result = ctrl
        Return result
    End Function
End Class
End Namespace
