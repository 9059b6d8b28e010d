Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class emr_eyeexamwithrights_aspx
        Inherits Global.EMR_EyeExamWithRights

        ''' <summary>
        ''' Shared by every instance of this page; it holds the string resource that
        ''' CreateResourceBasedLiteralControl reads from once FrameworkInitialize passes it to
        ''' SetStringResourcePointer.
        ''' </summary>
        Private Shared __stringResource As Object
        ''' <summary>
        ''' Shared set of file dependencies, handed to AddWrappedFileDependencies each time a page
        ''' instance initializes.
        ''' </summary>
        Private Shared __fileDependencies As Object

        ''' <summary>
        ''' Builds the page's form and its children. Each child is appended through IParserAccessor
        ''' in markup order, so the order of the AddParsedSubObject calls is the render order. The
        ''' literal text between controls carries the surrounding HTML and whitespace.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControleyeexamination() As HtmlForm
            Dim form As New HtmlForm()
            ' Stores the form in the page field before its children are built, so page code that
            ' refers to eyeexamination gets this same instance.
            eyeexamination = form
            form.ID = "eyeexamination"
            Dim scriptManagerControl As ScriptManager
            Dim tab1Control, tabSectionControl, tab5Control, tab3Control, tab4Control, tab2Control, divPrevDataControl As HtmlGenericControl
            Dim btnLoadControl As HtmlInputButton
            Dim btSaveControl As Button
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <div id=""SummaryDiv"" style=""margin-bottom: 43px; width: 99%; padding: 3px !important;" & vbCrLf & "        margin-right: 0px; background-color: #F8F8F8;"">" & vbCrLf & "        "))
            scriptManagerControl = __BuildControlScriptManager1()
            parser.AddParsedSubObject(scriptManagerControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div class=""TitleDisplay"">" & vbCrLf & "            EYE EXAMINATION" & vbCrLf & "        </div>" & vbCrLf & "        "))
            tabSectionControl = __BuildControlTabSection()
            parser.AddParsedSubObject(tabSectionControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            tab5Control = __BuildControltab5()
            parser.AddParsedSubObject(tab5Control)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            tab3Control = __BuildControltab3()
            parser.AddParsedSubObject(tab3Control)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            tab4Control = __BuildControltab4()
            parser.AddParsedSubObject(tab4Control)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            tab2Control = __BuildControltab2()
            parser.AddParsedSubObject(tab2Control)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
            divPrevDataControl = __BuildControldivPrevData()
            parser.AddParsedSubObject(divPrevDataControl)
            ' This literal's text comes from the shared string resource rather than an inline
            ' string. It only works if FrameworkInitialize has set the resource pointer before the
            ' tree is built.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(100082, 460, True))
            btnLoadControl = __BuildControlbtnLoad()
            parser.AddParsedSubObject(btnLoadControl)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(100542, 272, True))
            btSaveControl = __BuildControlbtSave()
            parser.AddParsedSubObject(btSaveControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        "))
            ' tab1 is appended after the literal that closes a div, so it renders outside that
            ' div; moving this call moves tab1 in the output.
            tab1Control = __BuildControltab1()
            parser.AddParsedSubObject(tab1Control)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "        " & vbCrLf & "    </div>" & vbCrLf & "    "))
            Return form
        End Function

        ''' <summary>
        ''' Builds the whole page on the page object itself, in this order: the doctype and opening
        ''' html literal, the head, the body opening, the form, and then the closing tags.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControlTree(ByVal __ctrl As emr_eyeexamwithrights_aspx)
            ' Runs before any control is created, so any culture chosen there is in effect for
            ' everything built below.
            InitializeCulture()
            Dim headControl As HtmlHead
            Dim formControl As HtmlForm
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            headControl = __BuildControlHead1()
            parser.AddParsedSubObject(headControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body style=""background-color: #F8F8F8;"">" & vbCrLf & "    "))
            formControl = __BuildControleyeexamination()
            parser.AddParsedSubObject(formControl)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        ''' <summary>
        ''' The order of these calls matters. Base initialization runs first, then the string
        ''' resource pointer is set. The tree is built next, because its resource-based literals
        ''' read through that pointer. The file dependencies are registered last.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            AddWrappedFileDependencies(__fileDependencies)
        End Sub

        ''' <summary>
        ''' Returns a fixed number that the page framework uses to identify this page type's control
        ''' hierarchy, for example when checking view state.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Public Overrides Function GetTypeHashCode() As Integer
            Return 201468117
        End Function

        ''' <summary>
        ''' Adds no behaviour of its own, so the whole request is handled by the base page's
        ''' processing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode>
        Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
