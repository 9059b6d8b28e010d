Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class emr_eyeexamwithrights_aspx
        Inherits Global.EMR_EyeExamWithRights

        ''' <summary>
        ''' Builds the save button, stores it in the page field btSave, and returns it to the caller
        ''' that places it in the control tree. The theme skin is applied first, so every property
        ''' set afterwards overrides any value the skin supplied for the same property. The debugger
        ''' attribute makes the debugger step over this builder and the other builders below.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlbtSave() As Button
            Dim ctrl As Button = New Button()
            ' The page field is pointed at the new instance before any property is set, so it and
            ' the returned control are one object and later page code acts on the button that is
            ' actually rendered.
            btSave = ctrl
            ' This must run before the property assignments below. Run after them, the skin would
            ' overwrite CssClass or Text with its own values.
            ctrl.ApplyStyleSheetSkin(Me)
            ' The ID fixes the button's UniqueID, which the postback carries back to the server to
            ' route the click to this control. Renaming it breaks any code that looks the button
            ' up by this string.
            ctrl.ID = "btSave"
            ctrl.CssClass = "NewButton"
            ' The text is a plain string. The ampersand is encoded when the button writes its
            ' value attribute, so it shows as a literal "&" in the browser.
            ctrl.Text = "Save & Continue [Alt+S]"
            ' Setting the attribute through IAttributeAccessor puts the margin into the control's
            ' attribute collection, and it is written inline on the rendered element, keeping a
            ' 40px gap to the right of the button.
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "margin-right: 40px")
            ' With submit behavior off, the button renders as a plain button whose click posts
            ' back through client script rather than a native form submit. Pressing Enter in a
            ' field therefore does not fire this button as the form's default submit.
            ctrl.UseSubmitBehavior = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds a hidden input whose value travels with each form post. The four builders that
        ''' follow use the same steps and differ only in the field they fill and the ID they set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlhdnkeyvalue() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            ' The page field now refers to this instance, so server code can read the posted Value
            ' or set a new one before rendering.
            hdnkeyvalue = ctrl
            ' Ties the control to this page as its template control, the same link the other
            ' builders set on their lists.
            ctrl.TemplateControl = Me
            ' The type attribute is written explicitly through the attribute accessor, alongside
            ' the hidden type the control renders for itself.
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ' The ID becomes the posted field name. After a postback the Value is restored from
            ' the form data under this name, so the ID must stay the same between the request that
            ' renders the field and the one that reads it.
            ctrl.ID = "hdnkeyvalue"
            Return ctrl
        End Function

        ''' <summary>
        ''' Same pattern for hdnChanged: whatever the browser leaves in this field is posted back
        ''' and readable through the page field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlhdnChanged() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            hdnChanged = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnChanged"
            Return ctrl
        End Function

        ''' <summary>
        ''' Same pattern for hidMode, assigned to its own page field with its own posted name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlhidMode() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            hidMode = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidMode"
            Return ctrl
        End Function

        ''' <summary>
        ''' Same pattern for hidEyeCode; its value comes back on postback under the ID "hidEyeCode".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlhidEyeCode() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            hidEyeCode = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidEyeCode"
            Return ctrl
        End Function

        ''' <summary>
        ''' Same pattern for hdnPrevEyecode, the last of the five hidden fields built here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlhdnPrevEyecode() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            hdnPrevEyecode = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnPrevEyecode"
            Return ctrl
        End Function

        ' Cover test, right eye

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control199() As ListItem
            ' An item with no text is the first entry, so the list shows a blank choice at index
            ' 0. With no selection made, the list falls back to this first item and renders it as
            ' selected.
            Dim item As ListItem = New ListItem()
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control200() As ListItem
            Dim item As ListItem = New ListItem()
            ' No Value is set, so ListItem.Value returns the Text. The posted and stored value is
            ' therefore "Esophoria" itself, and renaming the text also changes what is saved.
            item.Text = "Esophoria"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control201() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "Esotropia"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control202() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "Exophoria"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control203() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "Exotropia"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control204() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "Hyperphoria"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control205() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "Hypertropia"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control206() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "Hypophoria"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control207() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "Hypotropia"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control208() As ListItem
            Dim item As ListItem = New ListItem()
            ' The trailing space is part of both Text and Value, so code that selects or compares
            ' this option has to use "Ortho " exactly. A comparison with "Ortho" does not match.
            item.Text = "Ortho "
            Return item
        End Function

        ''' <summary>
        ''' Adds the ten right-eye cover test items in display order. The order of these calls fixes
        ''' each index: the blank is 0, Esophoria is 1, and Ortho is 9, the value SelectedIndex
        ''' reports for that choice.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control198(ByVal __ctrl As ListItemCollection)
            __ctrl.Add(Me.__BuildControl__control199())
            __ctrl.Add(Me.__BuildControl__control200())
            __ctrl.Add(Me.__BuildControl__control201())
            __ctrl.Add(Me.__BuildControl__control202())
            __ctrl.Add(Me.__BuildControl__control203())
            __ctrl.Add(Me.__BuildControl__control204())
            __ctrl.Add(Me.__BuildControl__control205())
            __ctrl.Add(Me.__BuildControl__control206())
            __ctrl.Add(Me.__BuildControl__control207())
            __ctrl.Add(Me.__BuildControl__control208())
        End Sub

        ''' <summary>
        ''' Creates the right-eye cover test list, stores it in its page field, applies the skin,
        ''' sets the width, and then fills the items through the helper above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlddlcovertestR() As DropDownList
            Dim ctrl As DropDownList = New DropDownList()
            ddlcovertestR = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ddlcovertestR"
            ' The width is 30 percent of the containing element rather than a fixed pixel size, so
            ' the list scales with the layout around it.
            ctrl.Width = New Unit(30.0R, UnitType.Percentage)
            ' Items are added after the control exists because the helper fills the list's own
            ' Items collection in place rather than returning a new one.
            Me.__BuildControl__control198(ctrl.Items)
            Return ctrl
        End Function

        ' Cover test, left eye

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control210() As ListItem
            ' The left-eye cover test list also starts with a blank item at index 0, so both eyes
            ' begin with no finding selected.
            Dim item As ListItem = New ListItem()
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control211() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "Esophoria"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control212() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "Esotropia"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control213() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "Exophoria"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control214() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "Exotropia"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control215() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "Hyperphoria"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control216() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "Hypertropia"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control217() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "Hypophoria"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control218() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "Hypotropia"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control219() As ListItem
            Dim item As ListItem = New ListItem()
            ' The trailing space matches the right-eye item, so one comparison value serves both
            ' cover test lists.
            item.Text = "Ortho "
            Return item
        End Function

        ''' <summary>
        ''' Fills the left-eye list in the same order as the right-eye list, so a given index means
        ''' the same finding on either side. For example, index 4 is Exotropia in both.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control209(ByVal __ctrl As ListItemCollection)
            __ctrl.Add(Me.__BuildControl__control210())
            __ctrl.Add(Me.__BuildControl__control211())
            __ctrl.Add(Me.__BuildControl__control212())
            __ctrl.Add(Me.__BuildControl__control213())
            __ctrl.Add(Me.__BuildControl__control214())
            __ctrl.Add(Me.__BuildControl__control215())
            __ctrl.Add(Me.__BuildControl__control216())
            __ctrl.Add(Me.__BuildControl__control217())
            __ctrl.Add(Me.__BuildControl__control218())
            __ctrl.Add(Me.__BuildControl__control219())
        End Sub

        ''' <summary>
        ''' Builds the left-eye cover test list with the same skin, width and item steps as the
        ''' right-eye builder, under its own ID.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlddlcovertestL() As DropDownList
            Dim ctrl As DropDownList = New DropDownList()
            ddlcovertestL = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ddlcovertestL"
            ctrl.Width = New Unit(30.0R, UnitType.Percentage)
            ' The left list is filled by its own helper, so each list holds separate ListItem
            ' objects and selecting in one does not affect the other.
            Me.__BuildControl__control209(ctrl.Items)
            Return ctrl
        End Function

        ' Ocular movement, right eye

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control221() As ListItem
            ' The ocular movement list also begins with a blank entry, so nothing is recorded
            ' until a choice is made.
            Dim item As ListItem = New ListItem()
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control222() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "Abnormal"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control223() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "Esophoria"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control224() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "Esotropia"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control225() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "Exotripia"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control226() As ListItem
            Dim item As ListItem = New ListItem()
            ' Normal sits at index 5, after the deviation entries, because of where its builder is
            ' called in the fill helper.
            item.Text = "Normal"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control227() As ListItem
            Dim item As ListItem = New ListItem()
            ' Full is the last entry, at index 6, and its Value is the text "Full".
            item.Text = "Full"
            Return item
        End Function

        ''' <summary>
        ''' Adds seven items, the blank plus six findings. Inserting a new option between these
        ''' calls shifts the index of every item after it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control220(ByVal __ctrl As ListItemCollection)
            __ctrl.Add(Me.__BuildControl__control221())
            __ctrl.Add(Me.__BuildControl__control222())
            __ctrl.Add(Me.__BuildControl__control223())
            __ctrl.Add(Me.__BuildControl__control224())
            __ctrl.Add(Me.__BuildControl__control225())
            __ctrl.Add(Me.__BuildControl__control226())
            __ctrl.Add(Me.__BuildControl__control227())
        End Sub

        ''' <summary>
        ''' Builds the right-eye ocular movement list: stores it in its field, applies the skin,
        ''' sets a 30 percent width, then fills it with the seven items.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlddlocularmoveR() As DropDownList
            Dim ctrl As DropDownList = New DropDownList()
            ddlocularmoveR = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ddlocularmoveR"
            ctrl.Width = New Unit(30.0R, UnitType.Percentage)
            ' Passing ctrl.Items lets the helper add straight into this list's collection.
            Me.__BuildControl__control220(ctrl.Items)
            Return ctrl
        End Function

        ' Ocular movement, left eye

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control229() As ListItem
            ' The left-eye ocular movement list has the same blank first entry as the right.
            Dim item As ListItem = New ListItem()
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control230() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "Abnormal"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control231() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "Esophoria"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control232() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "Esotropia"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control233() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "Exotripia"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control234() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "Normal"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control235() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "Full"
            Return item
        End Function

        ''' <summary>
        ''' Same seven items in the same order as the right eye, so index and value agree between
        ''' the two lists.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control228(ByVal __ctrl As ListItemCollection)
            __ctrl.Add(Me.__BuildControl__control229())
            __ctrl.Add(Me.__BuildControl__control230())
            __ctrl.Add(Me.__BuildControl__control231())
            __ctrl.Add(Me.__BuildControl__control232())
            __ctrl.Add(Me.__BuildControl__control233())
            __ctrl.Add(Me.__BuildControl__control234())
            __ctrl.Add(Me.__BuildControl__control235())
        End Sub

        ''' <summary>
        ''' Left-eye ocular movement list built with the same steps; only the field, the ID and the
        ''' fill helper differ.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlddlocularmoveL() As DropDownList
            Dim ctrl As DropDownList = New DropDownList()
            ddlocularmoveL = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ddlocularmoveL"
            ctrl.Width = New Unit(30.0R, UnitType.Percentage)
            Me.__BuildControl__control228(ctrl.Items)
            Return ctrl
        End Function

        ' Pupil reaction, right eye

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control237() As ListItem
            ' The pupil reaction list also opens with a blank item at index 0.
            Dim item As ListItem = New ListItem()
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control238() As ListItem
            Dim item As ListItem = New ListItem()
            ' The Value of this item is the text "RTL", because no separate value is assigned.
            item.Text = "RTL"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control239() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "NOT RTL"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control240() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "RAPD"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control241() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "Dialated"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control242() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "Miotic"
            Return item
        End Function

        ''' <summary>
        ''' Six items in all: the blank at 0 and five findings, with Miotic last at index 5.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control236(ByVal __ctrl As ListItemCollection)
            __ctrl.Add(Me.__BuildControl__control237())
            __ctrl.Add(Me.__BuildControl__control238())
            __ctrl.Add(Me.__BuildControl__control239())
            __ctrl.Add(Me.__BuildControl__control240())
            __ctrl.Add(Me.__BuildControl__control241())
            __ctrl.Add(Me.__BuildControl__control242())
        End Sub

        ''' <summary>
        ''' Builds the right-eye pupil reaction list with the shared skin, width and fill sequence.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlddlpupilReactionR() As DropDownList
            Dim ctrl As DropDownList = New DropDownList()
            ddlpupilReactionR = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ddlpupilReactionR"
            ctrl.Width = New Unit(30.0R, UnitType.Percentage)
            ' Filled after the width is set. Until the helper runs, the list has no items and no
            ' selection.
            Me.__BuildControl__control236(ctrl.Items)
            Return ctrl
        End Function

        ' Pupil reaction, left eye

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control244() As ListItem
            ' Left-eye pupil reaction list, blank first entry as on the right.
            Dim item As ListItem = New ListItem()
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control245() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "RTL"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control246() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "NOT RTL"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control247() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "RAPD"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control248() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "Dialated"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control249() As ListItem
            Dim item As ListItem = New ListItem()
            item.Text = "Miotic"
            Return item
        End Function

        ''' <summary>
        ''' Same six entries in the same order as the right-eye pupil list.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control243(ByVal __ctrl As ListItemCollection)
            __ctrl.Add(Me.__BuildControl__control244())
            __ctrl.Add(Me.__BuildControl__control245())
            __ctrl.Add(Me.__BuildControl__control246())
            __ctrl.Add(Me.__BuildControl__control247())
            __ctrl.Add(Me.__BuildControl__control248())
            __ctrl.Add(Me.__BuildControl__control249())
        End Sub

        ''' <summary>
        ''' Builds the left-eye pupil reaction list. Its field and ID are written ddlpupilreactionL,
        ''' and other code must use that exact ID string to find it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlddlpupilreactionL() As DropDownList
            Dim ctrl As DropDownList = New DropDownList()
            ddlpupilreactionL = ctrl
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ddlpupilreactionL"
            ctrl.Width = New Unit(30.0R, UnitType.Percentage)
            Me.__BuildControl__control243(ctrl.Items)
            Return ctrl
        End Function

        ' Retinoscopy table

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control253() As HtmlTableCell
            ' The cell is created with the tag name "td", so it renders as an ordinary data cell.
            Dim cell As HtmlTableCell = New HtmlTableCell("td")
            ' A row span of 3 makes this label cell cover its own row and the two rows below it.
            ' Those rows must leave out a cell in this column, or the table's columns shift.
            cell.RowSpan = 3
            ' The class is set as a raw attribute and written as given, so styling comes from
            ' whichever stylesheet defines that class name.
            CType(cell, IAttributeAccessor).SetAttribute("class", "style16")
            Dim parser As IParserAccessor = cell
            ' The label is added as a parsed child literal. The literal renders its text without
            ' encoding, so the &nbsp; entities reach the browser as non-breaking spaces around
            ' "Retinoscopy", and the line breaks and indentation are insignificant whitespace.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            &nbsp; Retinoscopy&nbsp;" & vbCrLf & "                                                        "))
            Return cell
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control252(ByVal __ctrl As HtmlTableCellCollection)
            ' The row gets just this one cell here; the spanned cell fills the first column for
            ' this row and the two rows below.
            __ctrl.Add(Me.__BuildControl__control253())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control251() As HtmlTableRow
            Dim row As HtmlTableRow = New HtmlTableRow()
            ' The cell collection is filled through the helper, and the row is returned for its
            ' caller to add to the table.
            Me.__BuildControl__control252(row.Cells)
            Return row
        End Function
    End Class
End Namespace
