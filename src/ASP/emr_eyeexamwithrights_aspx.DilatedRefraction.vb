Option Strict On
Option Explicit On


Namespace ASP
'''<summary>
'''emr_eyeexamwithrights_aspx class.
'''</summary>
Partial Public Class emr_eyeexamwithrights_aspx
    Inherits Global.EMR_EyeExamWithRights

    '''<summary>
    '''__BuildControl__control66 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control66() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds the middle cell of the row that __BuildControl__control64 assembles. The cell is
        ' a centered td with the style20 class and an inline left and top border. Its children are
        ' a block of static markup, the hidden input from __BuildControlhdntxtcylpowerL2Dial, and
        ' a trailing whitespace literal, added in that order.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
            __ctrl.Align="center"
            __ctrl.Attributes("class") = "style20"
            ' The style value has a carriage return and line feed (ChrW(13), ChrW(10)) and a run
            ' of spaces between its two groups of declarations. CSS treats that whitespace as a
            ' separator, so all five declarations apply: left border, top border and the 10px left
            ' margin.
            __ctrl.Attributes("style") = "border-left-style: solid; border-left-width: thin;"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                            border-top-style: solid; border-top-width: thin; margin-left: 10px;"
        #End ExternalSource
        ' Children are added through IParserAccessor.AddParsedSubObject. The order of these calls
        ' is the order in which the cell's children render, so moving a call moves that markup
        ' inside the td.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        #ExternalSource("",0)
        ' The cell's leading static markup is not written out here as a string.
        ' CreateResourceBasedLiteralControl reads it from the page's string resource, so a change
        ' to that markup is made in the resource and not in this call.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(30737, 323, True))
        #End ExternalSource
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputHidden
        #ExternalSource("",0)
        ' The hidden input becomes a child of this cell right after the resource literal and
        ' before the closing whitespace. Its builder also stores it in its page field, so the
        ' field and this child are the same object.
        __ctrl1 = Me.__BuildControlhdntxtcylpowerL2Dial
        #End ExternalSource
        __parser.AddParsedSubObject(__ctrl1)
        #ExternalSource("",0)
        ' A literal of CR LF and indentation closes the cell's content. The rendered HTML
        ' therefore keeps the same line break and spacing before the closing td; removing it
        ' changes only whitespace in the output.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                        "))
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control67 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control67() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds the right-hand cell of the same row. It is centered and uses class style20, with
        ' no inline border. Its only child is a whitespace literal, so it renders as an empty td
        ' that still takes up a column in the table grid.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
            __ctrl.Align="center"
            __ctrl.Attributes("class") = "style20"
        #End ExternalSource
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        #ExternalSource("",0)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                                        "))
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control64 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control64(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)
        ' Fills the cell collection of a row that the caller passes in. Each Add appends, so the
        ' call order of control65, control66 and control67 is the left-to-right column order of
        ' the rendered row. The same local variable is reused for each cell because the collection
        ' keeps every reference that was added.
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell
        #ExternalSource("",0)
        __ctrl1 = Me.__BuildControl__control65
        #End ExternalSource
        __ctrl.Add(__ctrl1)
        #ExternalSource("",0)
        __ctrl1 = Me.__BuildControl__control66
        #End ExternalSource
        __ctrl.Add(__ctrl1)
        #ExternalSource("",0)
        __ctrl1 = Me.__BuildControl__control67
        #End ExternalSource
        __ctrl.Add(__ctrl1)
    End Sub
    
    '''<summary>
    '''__BuildControl__control63 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control63() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow
        #ExternalSource("",0)
        ' The row is created first, and its Cells collection is then handed to
        ' __BuildControl__control64. All three cells are attached before the row is returned and
        ' added to the table.
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableRow
        #End ExternalSource
        Me.__BuildControl__control64(__ctrl.Cells)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control52 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control52(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableRowCollection)
        ' Appends Table1's rows from top to bottom: the rows returned by
        ' __BuildControl__control53, __BuildControl__control56 and __BuildControl__control63.
        ' Reordering these Add calls reorders the rows on the page; the row built by control63 is
        ' always last.
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableRow
        #ExternalSource("",0)
        __ctrl1 = Me.__BuildControl__control53
        #End ExternalSource
        __ctrl.Add(__ctrl1)
        #ExternalSource("",0)
        __ctrl1 = Me.__BuildControl__control56
        #End ExternalSource
        __ctrl.Add(__ctrl1)
        #ExternalSource("",0)
        __ctrl1 = Me.__BuildControl__control63
        #End ExternalSource
        __ctrl.Add(__ctrl1)
    End Sub
    
    '''<summary>
    '''__BuildControlTable1 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTable1() As System.Web.UI.HtmlControls.HtmlTable
        ' Creates the HtmlTable, stores it in the Table1 field and sets its class, ID, spacing,
        ' width and inline border. It then fills Rows through __BuildControl__control52 before
        ' returning the table, so the caller receives a table with all its rows already built.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTable
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.HtmlControls.HtmlTable
        ' The field is assigned before any property is set. Me.Table1 and the returned object are
        ' the same instance, so later reads of Table1 see every attribute and row added below.
        Me.Table1 = __ctrl
        ' Setting TemplateControl to Me makes this page the template that the table and its
        ' descendants resolve resources and relative URLs against.
        __ctrl.TemplateControl = Me
            __ctrl.Attributes("class") = "HundredPerW"
            __ctrl.ID = "Table1"
            ' CellPadding and CellSpacing of 0 render as cellpadding="0" and cellspacing="0".
            ' Adjacent bordered cells, such as the one built by control66, then meet with no gap
            ' between them.
            __ctrl.CellPadding = 0
            __ctrl.CellSpacing = 0
            ' The width attribute is set to 75%, while the inline style on the next line sets
            ' width: 100%. Browsers give an inline style declaration precedence over the
            ' presentational width attribute, so the table renders at full width as long as that
            ' style stays in place.
            __ctrl.Width = "75%"
            __ctrl.Attributes("style") = "border-style: solid; border-width: thin; width: 100%;"
        #End ExternalSource
        ' Rows are added only after the table's own attributes are set. Each row builder creates
        ' and attaches its own cells, so this one call produces the table's whole subtree.
        Me.__BuildControl__control52(__ctrl.Rows)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlhdnDialArmSphOD builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdnDialArmSphOD() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Creates a hidden input and stores it in hdnDialArmSphOD. It is given the ID that server
        ' code and page script use to find it. Nothing here sets an initial Value, so the field
        ' starts empty and holds only what is assigned to it or posted back with the form.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        Me.hdnDialArmSphOD = __ctrl
        __ctrl.TemplateControl = Me
            ' type="hidden" is also written into the attribute collection. HtmlInputHidden renders
            ' as an input of type hidden already, so the output keeps the same type.
            __ctrl.Attributes("type") = "hidden"
            __ctrl.ID = "hdnDialArmSphOD"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlhdnDialArmCylOD builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdnDialArmCylOD() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Follows the same pattern as hdnDialArmSphOD for the hdnDialArmCylOD field. Only type and
        ' ID are set, so its content comes entirely from later assignments or from the posted
        ' form.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        Me.hdnDialArmCylOD = __ctrl
        __ctrl.TemplateControl = Me
            __ctrl.Attributes("type") = "hidden"
            __ctrl.ID = "hdnDialArmCylOD"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControltxtDialArmAxisOD builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtDialArmAxisOD() As System.Web.UI.HtmlControls.HtmlInputText
        ' Builds the text input held in txtDialArmAxisOD. Name and ID are both "txtDialArmAxisOD"
        ' here, unlike the axis inputs further down, which set Name to a string different from
        ' their ID.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText
        Me.txtDialArmAxisOD = __ctrl
        __ctrl.TemplateControl = Me
            __ctrl.Attributes("type") = "text"
            __ctrl.Name = "txtDialArmAxisOD"
            __ctrl.ID = "txtDialArmAxisOD"
            ' MaxLength 3 renders as maxlength="3". The browser then lets at most three characters
            ' be typed, so "180" fits but a fourth digit is refused. The 50px width suits that
            ' length.
            __ctrl.MaxLength = 3
            __ctrl.Attributes("style") = "width: 50px;"
            ' The handler returns the result of the page script function NumbersOnly(event). When
            ' that result is false the browser discards the keystroke, so the keys this field
            ' accepts are decided entirely by that script, not by this control.
            __ctrl.Attributes("onkeypress") = " return NumbersOnly(event)"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlhdnDialArmSphOS builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdnDialArmSphOS() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds the OS-suffixed counterpart of hdnDialArmSphOD, stored in hdnDialArmSphOS. It has
        ' the same shape: type hidden, an ID, and no initial value.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        Me.hdnDialArmSphOS = __ctrl
        __ctrl.TemplateControl = Me
            __ctrl.Attributes("type") = "hidden"
            __ctrl.ID = "hdnDialArmSphOS"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlhdnDialArmCylOS builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdnDialArmCylOS() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds the OS-suffixed counterpart of hdnDialArmCylOD, stored in hdnDialArmCylOS. Only
        ' the type and ID are set.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        Me.hdnDialArmCylOS = __ctrl
        __ctrl.TemplateControl = Me
            __ctrl.Attributes("type") = "hidden"
            __ctrl.ID = "hdnDialArmCylOS"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControltxtDialArmAxisOS builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtDialArmAxisOS() As System.Web.UI.HtmlControls.HtmlInputText
        ' Configures txtDialArmAxisOS the same way as txtDialArmAxisOD: text type, matching Name
        ' and ID, three-character limit, 50px width and the NumbersOnly keypress filter. The
        ' onkeypress and style attributes are assigned in the opposite order, which does not
        ' change how the input behaves.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText
        Me.txtDialArmAxisOS = __ctrl
        __ctrl.TemplateControl = Me
            __ctrl.Attributes("type") = "text"
            __ctrl.Name = "txtDialArmAxisOS"
            __ctrl.ID = "txtDialArmAxisOS"
            __ctrl.MaxLength = 3
            __ctrl.Attributes("onkeypress") = " return NumbersOnly(event)"
            __ctrl.Attributes("style") = "width: 50px;"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlhdntxtsphAccRDial builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdntxtsphAccRDial() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds a hidden input for the hdntxtsphAccRDial field. It carries only a type and an ID,
        ' and its Value is read or written through that field on the server.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        Me.hdntxtsphAccRDial = __ctrl
        __ctrl.TemplateControl = Me
            __ctrl.Attributes("type") = "hidden"
            __ctrl.ID = "hdntxtsphAccRDial"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlhdntxtcylAccRDial builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdntxtcylAccRDial() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds a hidden input for hdntxtcylAccRDial in the same way; it starts with no value.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        Me.hdntxtcylAccRDial = __ctrl
        __ctrl.TemplateControl = Me
            __ctrl.Attributes("type") = "hidden"
            __ctrl.ID = "hdntxtcylAccRDial"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControltxtaxisSCRDial builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtaxisSCRDial() As System.Web.UI.HtmlControls.HtmlInputText
        ' Builds the text input held in txtaxisSCRDial. Its ID is "txtaxisSCRDial" but its Name is
        ' set to "txtaxispowerR0", so the two strings are separate values. Code that looks the
        ' control up by ID must use the ID string, and the field name matches the ID.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText
        Me.txtaxisSCRDial = __ctrl
        __ctrl.TemplateControl = Me
            __ctrl.Attributes("type") = "text"
            __ctrl.Name = "txtaxispowerR0"
            __ctrl.ID = "txtaxisSCRDial"
            ' This input has the same three-character limit and numeric keypress filter as the
            ' other axis inputs, so typing behaves identically across all of them.
            __ctrl.MaxLength = 3
            __ctrl.Attributes("style") = "width: 50px;"
            __ctrl.Attributes("onkeypress") = " return NumbersOnly(event)"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlddlvisionSCRDial builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlddlvisionSCRDial() As System.Web.UI.WebControls.DropDownList
        ' Creates the DropDownList held in ddlvisionSCRDial. No items are added in this builder,
        ' so the list renders empty unless items are added to the field before rendering.
        Dim __ctrl As System.Web.UI.WebControls.DropDownList
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.WebControls.DropDownList
        Me.ddlvisionSCRDial = __ctrl
        __ctrl.TemplateControl = Me
        ' ApplyStyleSheetSkin(Me) runs before ID and the other properties are set. Values assigned
        ' below therefore replace any matching value from the stylesheet theme skin, rather than
        ' being overwritten by it.
        __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlvisionSCRDial"
            ' With AutoPostBack false, changing the selection does not submit the form. The
            ' selected value reaches the server only with the next postback that something else
            ' triggers.
            __ctrl.AutoPostBack = false
            ' The look of the list comes from the dropdownh CSS class rather than from a Width,
            ' unlike the unaided lists further down.
            __ctrl.Attributes("class") = "dropdownh"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlhdntxtaddAccRDial builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdntxtaddAccRDial() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds the hidden input for hdntxtaddAccRDial; it has a type and ID only and starts
        ' empty.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        Me.hdntxtaddAccRDial = __ctrl
        __ctrl.TemplateControl = Me
            __ctrl.Attributes("type") = "hidden"
            __ctrl.ID = "hdntxtaddAccRDial"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlddladdSCRDial builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlddladdSCRDial() As System.Web.UI.WebControls.DropDownList
        ' Builds the ddladdSCRDial list in the same way as ddlvisionSCRDial: the skin is applied
        ' first, then the ID is set, AutoPostBack is false and the class is dropdownh. It has no
        ' items of its own.
        Dim __ctrl As System.Web.UI.WebControls.DropDownList
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.WebControls.DropDownList
        Me.ddladdSCRDial = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddladdSCRDial"
            __ctrl.AutoPostBack = false
            __ctrl.Attributes("class") = "dropdownh"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlhdntxtsphAccLDial builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdntxtsphAccLDial() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds the hidden input for hdntxtsphAccLDial, the L-suffixed counterpart of
        ' hdntxtsphAccRDial.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        Me.hdntxtsphAccLDial = __ctrl
        __ctrl.TemplateControl = Me
            __ctrl.Attributes("type") = "hidden"
            __ctrl.ID = "hdntxtsphAccLDial"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlhdntxtcylAccLDial builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdntxtcylAccLDial() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds the hidden input for hdntxtcylAccLDial, the L-suffixed counterpart of
        ' hdntxtcylAccRDial.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        Me.hdntxtcylAccLDial = __ctrl
        __ctrl.TemplateControl = Me
            __ctrl.Attributes("type") = "hidden"
            __ctrl.ID = "hdntxtcylAccLDial"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControltxtaxisSCLtxtaxisSCL builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtaxisSCLtxtaxisSCL() As System.Web.UI.HtmlControls.HtmlInputText
        ' Builds the text input stored in the txtaxisSCLtxtaxisSCL field. Its ID repeats that
        ' doubled string, while its Name is "txtaxispowerL0Dial". Any lookup by ID has to use the
        ' doubled form exactly.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText
        Me.txtaxisSCLtxtaxisSCL = __ctrl
        __ctrl.TemplateControl = Me
            __ctrl.Attributes("type") = "text"
            __ctrl.Name = "txtaxispowerL0Dial"
            __ctrl.ID = "txtaxisSCLtxtaxisSCL"
            ' This input has the same three-character maxlength and NumbersOnly keypress filter as
            ' the other axis inputs.
            __ctrl.MaxLength = 3
            __ctrl.Attributes("onkeypress") = " return NumbersOnly(event)"
            __ctrl.Attributes("style") = "width: 50px;"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlddlvisionSCLDial builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlddlvisionSCLDial() As System.Web.UI.WebControls.DropDownList
        ' Builds the ddlvisionSCLDial list with the same settings as ddlvisionSCRDial: skin first,
        ' no postback on change, class dropdownh, and no items.
        Dim __ctrl As System.Web.UI.WebControls.DropDownList
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.WebControls.DropDownList
        Me.ddlvisionSCLDial = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlvisionSCLDial"
            __ctrl.AutoPostBack = false
            __ctrl.Attributes("class") = "dropdownh"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlhdntxtaddAccLDial builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdntxtaddAccLDial() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds the hidden input for hdntxtaddAccLDial; only its type and ID are set.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        Me.hdntxtaddAccLDial = __ctrl
        __ctrl.TemplateControl = Me
            __ctrl.Attributes("type") = "hidden"
            __ctrl.ID = "hdntxtaddAccLDial"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlddladdSCLDial builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlddladdSCLDial() As System.Web.UI.WebControls.DropDownList
        ' Builds the ddladdSCLDial list, configured like ddladdSCRDial. The skin is applied before
        ' the explicit properties so that those properties take effect.
        Dim __ctrl As System.Web.UI.WebControls.DropDownList
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.WebControls.DropDownList
        Me.ddladdSCLDial = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddladdSCLDial"
            __ctrl.AutoPostBack = false
            __ctrl.Attributes("class") = "dropdownh"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlhdntxtsphSCRDial builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdntxtsphSCRDial() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds the hidden input for hdntxtsphSCRDial; it starts with no value.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        Me.hdntxtsphSCRDial = __ctrl
        __ctrl.TemplateControl = Me
            __ctrl.Attributes("type") = "hidden"
            __ctrl.ID = "hdntxtsphSCRDial"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlhdntxtcylSCRDial builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdntxtcylSCRDial() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds the hidden input for hdntxtcylSCRDial; it starts with no value.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        Me.hdntxtcylSCRDial = __ctrl
        __ctrl.TemplateControl = Me
            __ctrl.Attributes("type") = "hidden"
            __ctrl.ID = "hdntxtcylSCRDial"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControltxtaxisPmtRDial builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtaxisPmtRDial() As System.Web.UI.HtmlControls.HtmlInputText
        ' Builds the text input held in txtaxisPmtRDial. Its Name is "txtaxispowerR1" and differs
        ' from its ID, following the same pattern as txtaxisSCRDial, whose Name ends in R0.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText
        Me.txtaxisPmtRDial = __ctrl
        __ctrl.TemplateControl = Me
            __ctrl.Attributes("type") = "text"
            __ctrl.Name = "txtaxispowerR1"
            __ctrl.ID = "txtaxisPmtRDial"
            ' This input has the same three-character limit and numeric keypress filter as the
            ' other axis inputs.
            __ctrl.MaxLength = 3
            __ctrl.Attributes("style") = "width: 50px;"
            __ctrl.Attributes("onkeypress") = " return NumbersOnly(event)"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlddlvisionPmtRDial builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlddlvisionPmtRDial() As System.Web.UI.WebControls.DropDownList
        ' Builds the ddlvisionPmtRDial list: skin applied first, AutoPostBack off, class
        ' dropdownh, and empty until items are supplied.
        Dim __ctrl As System.Web.UI.WebControls.DropDownList
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.WebControls.DropDownList
        Me.ddlvisionPmtRDial = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlvisionPmtRDial"
            __ctrl.AutoPostBack = false
            __ctrl.Attributes("class") = "dropdownh"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlhdntxtaddSCRDial builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdntxtaddSCRDial() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds the hidden input for hdntxtaddSCRDial; only its type and ID are set.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        Me.hdntxtaddSCRDial = __ctrl
        __ctrl.TemplateControl = Me
            __ctrl.Attributes("type") = "hidden"
            __ctrl.ID = "hdntxtaddSCRDial"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlddladdPMTRDial builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlddladdPMTRDial() As System.Web.UI.WebControls.DropDownList
        ' Builds the ddladdPMTRDial list. The field name and ID use the uppercase "PMT" spelling,
        ' while the neighbouring vision list uses "Pmt", so any string lookup must match the case
        ' used here.
        Dim __ctrl As System.Web.UI.WebControls.DropDownList
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.WebControls.DropDownList
        Me.ddladdPMTRDial = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddladdPMTRDial"
            __ctrl.AutoPostBack = false
            __ctrl.Attributes("class") = "dropdownh"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlhdntxtsphSCLDial builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdntxtsphSCLDial() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds the hidden input for hdntxtsphSCLDial; it starts with no value.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        Me.hdntxtsphSCLDial = __ctrl
        __ctrl.TemplateControl = Me
            __ctrl.Attributes("type") = "hidden"
            __ctrl.ID = "hdntxtsphSCLDial"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlhdntxtcylSCLDial builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdntxtcylSCLDial() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds the hidden input for hdntxtcylSCLDial; it starts with no value.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        Me.hdntxtcylSCLDial = __ctrl
        __ctrl.TemplateControl = Me
            __ctrl.Attributes("type") = "hidden"
            __ctrl.ID = "hdntxtcylSCLDial"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControltxtaxisPmtLDial builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtaxisPmtLDial() As System.Web.UI.HtmlControls.HtmlInputText
        ' Builds the text input held in txtaxisPmtLDial, with Name "txtaxispowerL1". The
        ' attributes are set in the same order as txtaxisSCLtxtaxisSCL, and the behaviour matches
        ' the other axis inputs.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText
        Me.txtaxisPmtLDial = __ctrl
        __ctrl.TemplateControl = Me
            __ctrl.Attributes("type") = "text"
            __ctrl.Name = "txtaxispowerL1"
            __ctrl.ID = "txtaxisPmtLDial"
            __ctrl.MaxLength = 3
            __ctrl.Attributes("onkeypress") = " return NumbersOnly(event)"
            __ctrl.Attributes("style") = "width: 50px;"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlddlvisionPmtLDial builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlddlvisionPmtLDial() As System.Web.UI.WebControls.DropDownList
        ' Builds the ddlvisionPmtLDial list, configured like ddlvisionPmtRDial.
        Dim __ctrl As System.Web.UI.WebControls.DropDownList
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.WebControls.DropDownList
        Me.ddlvisionPmtLDial = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlvisionPmtLDial"
            __ctrl.AutoPostBack = false
            __ctrl.Attributes("class") = "dropdownh"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlhdntxtaddSCLDial builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdntxtaddSCLDial() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds the hidden input for hdntxtaddSCLDial; only its type and ID are set.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        Me.hdntxtaddSCLDial = __ctrl
        __ctrl.TemplateControl = Me
            __ctrl.Attributes("type") = "hidden"
            __ctrl.ID = "hdntxtaddSCLDial"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlddladdPMTLDial builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlddladdPMTLDial() As System.Web.UI.WebControls.DropDownList
        ' Builds the ddladdPMTLDial list, configured like ddladdPMTRDial and with the same
        ' uppercase "PMT" spelling in its ID.
        Dim __ctrl As System.Web.UI.WebControls.DropDownList
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.WebControls.DropDownList
        Me.ddladdPMTLDial = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddladdPMTLDial"
            __ctrl.AutoPostBack = false
            __ctrl.Attributes("class") = "dropdownh"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlddlvisionunaidedsphRDial builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlddlvisionunaidedsphRDial() As System.Web.UI.WebControls.DropDownList
        ' Builds the ddlvisionunaidedsphRDial list. Unlike the dropdownh lists, it gets no CSS
        ' class and is sized by a Width instead.
        Dim __ctrl As System.Web.UI.WebControls.DropDownList
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.WebControls.DropDownList
        Me.ddlvisionunaidedsphRDial = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlvisionunaidedsphRDial"
            __ctrl.AutoPostBack = false
            ' Unit(86.0, Percentage) renders as width:86% in the list's style. The width is
            ' relative to the element that contains the list, so the list shrinks or grows with
            ' its table cell.
            __ctrl.Width = New System.Web.UI.WebControls.Unit(86.0R, System.Web.UI.WebControls.UnitType.Percentage)
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlddlvisionunaidedcylRDial builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlddlvisionunaidedcylRDial() As System.Web.UI.WebControls.DropDownList
        ' Builds ddlvisionunaidedcylRDial in the same way as the sph list: skin first, no auto
        ' postback, 86% width, and no items of its own.
        Dim __ctrl As System.Web.UI.WebControls.DropDownList
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.WebControls.DropDownList
        Me.ddlvisionunaidedcylRDial = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlvisionunaidedcylRDial"
            __ctrl.AutoPostBack = false
            __ctrl.Width = New System.Web.UI.WebControls.Unit(86.0R, System.Web.UI.WebControls.UnitType.Percentage)
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlddlvisionunaidedPHRDial builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlddlvisionunaidedPHRDial() As System.Web.UI.WebControls.DropDownList
        ' Builds ddlvisionunaidedPHRDial. Unlike the sph and cyl unaided lists, it is sized by the
        ' dropdownuav CSS class rather than by a Width, so its size comes from the stylesheet.
        Dim __ctrl As System.Web.UI.WebControls.DropDownList
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.WebControls.DropDownList
        Me.ddlvisionunaidedPHRDial = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlvisionunaidedPHRDial"
            __ctrl.AutoPostBack = false
            __ctrl.Attributes("class") = "dropdownuav"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlddlvisionunaidedsphLDial builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlddlvisionunaidedsphLDial() As System.Web.UI.WebControls.DropDownList
        ' Builds ddlvisionunaidedsphLDial, the L-suffixed counterpart of the R list, with the same
        ' 86% width.
        Dim __ctrl As System.Web.UI.WebControls.DropDownList
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.WebControls.DropDownList
        Me.ddlvisionunaidedsphLDial = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlvisionunaidedsphLDial"
            __ctrl.AutoPostBack = false
            __ctrl.Width = New System.Web.UI.WebControls.Unit(86.0R, System.Web.UI.WebControls.UnitType.Percentage)
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlddlvisionunaidedcylLDial builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlddlvisionunaidedcylLDial() As System.Web.UI.WebControls.DropDownList
        ' Builds ddlvisionunaidedcylLDial, the L-suffixed counterpart of the R list, with the same
        ' 86% width and no class.
        Dim __ctrl As System.Web.UI.WebControls.DropDownList
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.WebControls.DropDownList
        Me.ddlvisionunaidedcylLDial = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlvisionunaidedcylLDial"
            __ctrl.AutoPostBack = false
            __ctrl.Width = New System.Web.UI.WebControls.Unit(86.0R, System.Web.UI.WebControls.UnitType.Percentage)
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlddlvisionunaidedPHLDial builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlddlvisionunaidedPHLDial() As System.Web.UI.WebControls.DropDownList
        ' Builds ddlvisionunaidedPHLDial, which uses the dropdownuav class as its R counterpart
        ' does.
        Dim __ctrl As System.Web.UI.WebControls.DropDownList
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.WebControls.DropDownList
        Me.ddlvisionunaidedPHLDial = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ddlvisionunaidedPHLDial"
            __ctrl.AutoPostBack = false
            __ctrl.Attributes("class") = "dropdownuav"
        #End ExternalSource
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControlhdntxtsphPmtRDial builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdntxtsphPmtRDial() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds the hidden input for hdntxtsphPmtRDial. As with every hidden input here, only the
        ' type and ID are set, and the Value is read or written through the field.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        #ExternalSource("",0)
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        Me.hdntxtsphPmtRDial = __ctrl
        __ctrl.TemplateControl = Me
            __ctrl.Attributes("type") = "hidden"
            __ctrl.ID = "hdntxtsphPmtRDial"
        #End ExternalSource
        Return __ctrl
    End Function
    
End Class
End Namespace
