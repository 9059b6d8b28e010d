' Fills the eye exam page's vision drop-down lists with fixed choices and handles the save button.
' FillAddVision and fillvision each build one ListItem array. Each method binds that same array to
' a group of page and dialog drop-downs, so every list in a group shows the same choices in the
' same order. RunScript registers client script under a key built fresh on each call. The save
' handler stores the page data and then reloads it.
Imports System.Web.UI
Imports System.Web.UI.WebControls


Partial Public Class EMR_EyeExamWithRights
    Inherits System.Web.UI.Page

    Public Sub FillAddVision()

        ' The bound of 9 gives ten slots, 0 through 9, and each slot is filled below. Adding a
        ' choice means raising this bound as well as assigning the new index.
        Dim rvision(9) As ListItem

        ' The first entry is the placeholder, and it is the only one whose value differs from its
        ' text.
        rvision(0) = New ListItem("Select", "0")
        rvision(1) = New ListItem("N6", "N6")
        rvision(2) = New ListItem("N8", "N8")
        rvision(3) = New ListItem("N10", "N10")
        rvision(4) = New ListItem("N12", "N12")

        rvision(5) = New ListItem("N18", "N18")

        rvision(6) = New ListItem("N24", "N24")
        rvision(7) = New ListItem("N36", "N36")

        rvision(8) = New ListItem("<N36", "<N36")
        rvision(9) = New ListItem("NI", "NI")

        ' One array instance is the source for every list here. A control copies the items into
        ' its own Items collection only when its DataBind runs, so setting DataSource alone shows
        ' nothing.
        ddladdPMTR.DataSource = rvision

        ddladdPMTL.DataSource = rvision


        ddladdAccL.DataSource = rvision

        ddladdAccR.DataSource = rvision
        ddladdPGPR.DataSource = rvision
        ddladdPGPL.DataSource = rvision
        ddladdSCR.DataSource = rvision
        ddladdSCL.DataSource = rvision
        ddlvisionunaidedcylR.DataSource = rvision
        ddlvisionunaidedcylL.DataSource = rvision

        ddladdSCR.DataBind()
        ddladdSCL.DataBind()
        ddladdPMTR.DataBind()
        ddladdPMTL.DataBind()
        ddladdAccL.DataBind()
        ddladdAccR.DataBind()
        ddladdPGPR.DataBind()
        ddladdPGPL.DataBind()
        ddlvisionunaidedcylL.DataBind()
        ddlvisionunaidedcylR.DataBind()

        ' The aided cylinder lists for both sides get the same choices as the unaided ones above.
        ddlvisionaidedcylR.DataSource = rvision
        ddlvisionaidedcylL.DataSource = rvision
        ddlvisionaidedcylR.DataBind()
        ddlvisionaidedcylL.DataBind()


        ' The Dial lists take the same array, so the dialog lists stay in step with the main form
        ' lists.
        ddladdSCRDial.DataSource = rvision
        ddladdSCRDial.DataBind()
        ddladdSCLDial.DataSource = rvision
        ddladdSCLDial.DataBind()
        ddladdPMTRDial.DataSource = rvision
        ddladdPMTRDial.DataBind()
        ddladdPMTLDial.DataSource = rvision

        ddladdPMTLDial.DataBind()
        ddladdAccRDial.DataSource = rvision
        ddladdAccRDial.DataBind()
        ddladdAccLDial.DataSource = rvision
        ddladdAccLDial.DataBind()
        ddlvisionunaidedcylRDial.DataSource = rvision
        ddlvisionunaidedcylRDial.DataBind()
        ddlvisionunaidedcylLDial.DataSource = rvision
        ddlvisionunaidedcylLDial.DataBind()


    End Sub

    ' WSI 1588 Comb the Visual Exams Tabs
    Public Sub fillvision()


        ' The bound of 24 gives 25 slots, and indices 0 to 24 are all assigned. The index order
        ' here is the order each list displays.
        Dim rvision(24) As ListItem


        rvision(0) = New ListItem("Select", "0")


        rvision(1) = New ListItem("6/6", "6/6")
        rvision(2) = New ListItem("6/9", "6/9")

        rvision(3) = New ListItem("6/12", "6/12")


        rvision(4) = New ListItem("6/18", "6/18")
        rvision(5) = New ListItem("6/24", "6/24")
        rvision(6) = New ListItem("6/60", "6/60")
        rvision(7) = New ListItem("5/60", "5/60")
        rvision(8) = New ListItem("4/60", "4/60")
        rvision(9) = New ListItem("3/60", "3/60")
        rvision(10) = New ListItem("2/60", "2/60")

        rvision(11) = New ListItem("1/60", "1/60")
        ' Entries 12 to 17 repeat earlier labels with a trailing p and come after 1/60. Their
        ' index, not any sort, decides where they appear.
        rvision(12) = New ListItem("6/6p", "6/6p")


        rvision(13) = New ListItem("6/9p", "6/9p")

        rvision(14) = New ListItem("6/12p", "6/12p")


        rvision(15) = New ListItem("6/18p", "6/18p")


        rvision(16) = New ListItem("6/24p", "6/24p")


        rvision(17) = New ListItem("6/36p", "6/36p")


        rvision(18) = New ListItem("6/36", "6/36")

        rvision(19) = New ListItem("1/2/60", "1/2/60")


        rvision(20) = New ListItem("CF CF", "CF CF")
        rvision(21) = New ListItem("HM+", "HM+")
        rvision(22) = New ListItem("PL+", "PL+")
        rvision(23) = New ListItem("PR+", "PR+")
        rvision(24) = New ListItem("NOPL", "NOPL")

        ' All sixteen page lists get this array as their source first. They are then bound in the
        ' block that follows.
        ddlvisionAccL.DataSource = rvision

        ddlvisionAccR.DataSource = rvision
        ddlvisionpowerL.DataSource = rvision
        ddlvisionpowerR.DataSource = rvision
        ddlvisionSCR.DataSource = rvision
        ddlvisionSCL.DataSource = rvision
        ddlvisionPmtR.DataSource = rvision
        ddlvisionPmtL.DataSource = rvision
        ddlvisionunaidedsphR.DataSource = rvision
        ddlvisionunaidedsphL.DataSource = rvision
        ddlvisionunaidedPHL.DataSource = rvision
        ddlvisionunaidedPHR.DataSource = rvision
        ddlvisionaidedsphR.DataSource = rvision
        ddlvisionaidedsphL.DataSource = rvision
        ddlvisionaidedPHR.DataSource = rvision
        ddlvisionaidedPHL.DataSource = rvision
        ddlvisionAccL.DataBind()
        ddlvisionAccR.DataBind()
        ddlvisionpowerL.DataBind()
        ddlvisionpowerR.DataBind()
        ddlvisionSCR.DataBind()
        ddlvisionSCL.DataBind()
        ddlvisionPmtR.DataBind()
        ddlvisionPmtL.DataBind()
        ddlvisionunaidedsphR.DataBind()
        ddlvisionunaidedsphL.DataBind()
        ddlvisionunaidedPHL.DataBind()
        ddlvisionunaidedPHR.DataBind()
        ddlvisionaidedsphR.DataBind()
        ddlvisionaidedsphL.DataBind()
        ddlvisionaidedPHR.DataBind()
        ddlvisionaidedPHL.DataBind()

        ' Ten dialog lists are set and bound in pairs. The aided sph and PH lists have no dialog
        ' counterpart in this method.
        ddlvisionSCRDial.DataSource = rvision
        ddlvisionSCRDial.DataBind()
        ddlvisionSCLDial.DataSource = rvision
        ddlvisionSCLDial.DataBind()
        ddlvisionPmtRDial.DataSource = rvision
        ddlvisionPmtRDial.DataBind()
        ddlvisionPmtLDial.DataSource = rvision

        ddlvisionPmtLDial.DataBind()
        ddlvisionAccRDial.DataSource = rvision
        ddlvisionAccRDial.DataBind()
        ddlvisionAccLDial.DataSource = rvision
        ddlvisionAccLDial.DataBind()
        ddlvisionunaidedsphRDial.DataSource = rvision
        ddlvisionunaidedsphRDial.DataBind()
        ddlvisionunaidedsphLDial.DataSource = rvision
        ddlvisionunaidedsphLDial.DataBind()
        ddlvisionunaidedPHRDial.DataSource = rvision
        ddlvisionunaidedPHRDial.DataBind()
        ddlvisionunaidedPHLDial.DataSource = rvision
        ddlvisionunaidedPHLDial.DataBind()


    End Sub

    Private Sub RunScript(ByVal Script As String)
        ' The key joins the current time, to the second, with the text of a Rnd value, so two
        ' calls in the same second are unlikely to collide. RegisterClientScriptBlock skips a
        ' block whose type and key are already registered. The final True makes ASP.NET wrap
        ' Script in script tags.
        ScriptManager.RegisterClientScriptBlock(Me, Me.GetType(), DateTime.Now.ToString("yyyyMMddHHmmss") & CStr(Rnd(1500)), Script, True)
    End Sub

    Protected Sub btSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btSave.Click
        ' Save runs before LoadData, so the page redisplays what was just stored.
        Save()
        LoadData()

    End Sub
End Class
