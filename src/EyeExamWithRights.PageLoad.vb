' Sets up the eye exam page and decides, from the user's rights, which exam tabs the browser
' shows. On first load it checks the session, fills the vision lists, loads the record, and loads
' earlier data when the request's OPIP value is "IP". On every request, including postbacks, it
' then calls LoadSpecificRights and sends jQuery show/hide scripts through objGenFun.RunScript.
' Because those scripts are sent on every request, the tab layout is rebuilt each time the page
' posts back.
Imports SystemFrameworkWeb
Imports SystemFramework
Imports System.Math
Imports System.Web.UI
Imports SystemFrameworkWeb.EMRBasePage
Imports Cylaza.Sysatro.CAS.Domain
Imports CylazaFx40.Sysatro.CAS.Domain
Imports CylazaFx40.Sysatro.CAS.Core

Partial Class EMR_EyeExamWithRights
    Inherits System.Web.UI.Page

#Region "Class Level Variables"


#End Region
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Initial data loading happens only on the first GET, so postbacks keep the values the
        ' user has entered.
        If Not IsPostBack Then
            Call objGenFun.CheckSession()
            fillvision()
            FillAddVision()
            LoadData()
            ' Request() searches the query string, form, cookies and server variables, so OPIP can
            ' come from any of them.
            If Request("OPIP") = "IP" Then
                loadPrevdata()
            End If
            ' The hidden hdnChanged flag is "N" after a fresh load and "1" after any postback.
            Me.hdnChanged.Value = "N"
        Else
            Me.hdnChanged.Value = "1"
        End If
        ' An empty rights list takes the final Else branch, which hides both the tab section and
        ' the Save button.
        Dim rights As List(Of Integer)
        rights = LoadSpecificRights()
        If rights.Count > 0 Then
            Dim id As Integer
            id = 0

            ' All five content panes are hidden first, so the show calls below decide which pane
            ' ends up visible.
            btSave.Visible = True
            objGenFun.RunScript(Me, " $('#tab1').hide();", True)
            objGenFun.RunScript(Me, " $('#tab2').hide();", True)
            objGenFun.RunScript(Me, " $('#tab3').hide();", True)
            objGenFun.RunScript(Me, " $('#tab4').hide();", True)
            objGenFun.RunScript(Me, " $('#tab5').hide();", True)
            ' With exactly five rights, every tab header is left in place and tab2 is the opening
            ' pane.
            If rights.Count = 5 Then

                TabSection.Visible = True


                objGenFun.RunScript(Me, " $('#tab2').show();", True)
                objGenFun.RunScript(Me, " $('#tab1').hide();", True)
                objGenFun.RunScript(Me, " $('#tab3').hide();", True)
                objGenFun.RunScript(Me, " $('#tab4').hide();", True)
                objGenFun.RunScript(Me, " $('#tab5').hide();", True)


            Else
                ' With one to four rights, every tab header is hidden and made inactive, and then
                ' only the permitted headers are shown again.
                objGenFun.RunScript(Me, " $('#tabMainEntry').css('display','none');", True)
                objGenFun.RunScript(Me, " $('#tabDetailedEntry').hide();", True)
                objGenFun.RunScript(Me, " $('#tabdialated').hide();", True)
                objGenFun.RunScript(Me, " $('#tabOtherProcdure').hide();", True)
                objGenFun.RunScript(Me, " $('#tabPhysicalExam').hide();", True)
                objGenFun.RunScript(Me, " $('#tabMainEntry').find('a').removeClass('active');", True)
                objGenFun.RunScript(Me, " $('#tabDetailedEntry').find('a').removeClass('active');", True)
                objGenFun.RunScript(Me, " $('#tabdialated').find('a').removeClass('active');", True)
                objGenFun.RunScript(Me, " $('#tabOtherProcdure').find('a').removeClass('active');", True)
                objGenFun.RunScript(Me, " $('#tabPhysicalExam').find('a').removeClass('active');", True)

                ' Sorting puts the lowest right first, and rights(0) then picks the opening pane.
                rights.Sort()
                For id = 0 To rights.Count - 1 Step 1
                    If rights(id) = 1 Then
                        objGenFun.RunScript(Me, " $('#tabMainEntry').show();", True)

                    ElseIf rights(id) = 2 Then

                        objGenFun.RunScript(Me, " $('#tabDetailedEntry').show();", True)
                    ElseIf rights(id) = 3 Then

                        objGenFun.RunScript(Me, " $('#tabdialated').show();", True)
                    ElseIf rights(id) = 4 Then

                        objGenFun.RunScript(Me, " $('#tabOtherProcdure').show();", True)
                    ElseIf rights(id) = 5 Then

                        objGenFun.RunScript(Me, " $('#tabPhysicalExam').show();", True)
                    End If
                Next
                ' The mapping of rights to panes is not one to one: right 1 opens tab2 and right 2
                ' opens tab1. For example, rights {4,2} sort to {2,4}, which shows the
                ' tabDetailedEntry and tabOtherProcdure headers, displays tab1 and marks
                ' tabDetailedEntry active.
                If rights(0) = 1 Then

                    objGenFun.RunScript(Me, " $('#tab2').show();", True)
                    objGenFun.RunScript(Me, " $('#tabMainEntry').find('a').addClass('active');", True)

                ElseIf rights(0) = 2 Then


                    objGenFun.RunScript(Me, " $('#tab1').show();", True)
                    objGenFun.RunScript(Me, " $('#tabDetailedEntry').find('a').addClass('active');", True)
                ElseIf rights(0) = 3 Then


                    objGenFun.RunScript(Me, " $('#tab3').show();", True)
                    objGenFun.RunScript(Me, " $('#tabdialated').find('a').addClass('active');", True)
                ElseIf rights(0) = 4 Then


                    objGenFun.RunScript(Me, " $('#tab4').show();", True)
                    objGenFun.RunScript(Me, " $('#tabOtherProcdure').find('a').addClass('active');", True)
                ElseIf rights(0) = 5 Then

                    objGenFun.RunScript(Me, " $('#tab5').show();", True)
                    objGenFun.RunScript(Me, " $('#tabPhysicalExam').find('a').addClass('active');", True)

                End If
            End If
        Else
            TabSection.Visible = False
            btSave.Visible = False
        End If
    End Sub

End Class
