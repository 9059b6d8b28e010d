Imports System.IO
Imports System.Text.RegularExpressions
Imports NUnit.Framework

''' <summary>
''' Each job of the eye examination page, through the page as the site serves it.
''' </summary>
<TestFixture>
Public Class EyeExamTests

    ''' <summary>
    ''' Builds the inpatient address. The admit date is in day/month/year order by default, matching
    ''' the '2026-12-01' that NewAdmission stores; the tests that pass "2026-12-01" here use that
    ''' other form to make the page fail.
    ''' </summary>
    Private Shared Function IpPath(ByVal ptNo As String, ByVal ipNo As String, Optional ByVal admitDate As String = "01/12/2026") As String
        ' CvSlno and TrSlno are both 1, and the doctor is D1, so this address matches the
        ' consultation row that NewAdmission inserts.
        Return Browser.PagePath & "?OPIP=IP&IPno=" & ipNo & "&pt_no=" & ptNo & "&DoCode=D1&Admitdate=" & admitDate & "&CvSlno=1&TrSlno=1"
    End Function

    ''' <summary>
    ''' An admission's consultation, dated 01/12/2026 with CvSlno and TrSlno 1; returns its key.
    ''' </summary>
    Private Shared Function NewAdmission(ByVal ptNo As String, ByVal ipNo As String) As Integer
        ' The '1' values for cv_slno and tr_slno pair with CvSlno=1&TrSlno=1 in IpPath. The
        ' returned opn_key is what inpatient examinations point to.
        Return Scalar("INSERT INTO ip_consultation (ip_no, pt_no, do_code, admit_date, cv_slno, tr_slno) VALUES ($1, $2, 'D1', '2026-12-01', '1', '1') RETURNING opn_key", ipNo, ptNo)
    End Function

    Private Shared Function NewInpatientExam(ByVal ptNo As String, ByVal ipNo As String, ByVal opnKey As Integer, ByVal comment As String) As Integer
        ' pat_type 'I' marks the row as inpatient. opnKey ties it to an admission's consultation;
        ' passing 0 ties it to none, which is how an earlier visit is made.
        Return Scalar("INSERT INTO eye_examination (pt_no, do_code, ip_no, pat_type, opn_key, visit_date, eec_comment) VALUES ($1, 'D1', $2, 'I', $3, '2026-12-01', $4) RETURNING eye_code", ptNo, ipNo, opnKey, comment)
    End Function

    ''' <summary>
    ''' Adds btSave to the posted fields so the postback acts as a Save click. It changes the given
    ''' dictionary and returns that same instance.
    ''' </summary>
    Private Shared Function SaveClick(ByVal fields As Dictionary(Of String, String)) As Dictionary(Of String, String)
        fields("btSave") = "Save"
        Return fields
    End Function

    <Test>
    Public Sub PageOpensWithItsFormAndTabStrip()
        Dim html As String = SignedIn(AllRights).Open(OpPath(NewCode("P"), "1"))
        StringAssert.Contains("<form method=""post""", html)
        StringAssert.Contains("id=""eyeexamination""", html)
        StringAssert.Contains("id=""TabSection""", html)
    End Sub

    <Test>
    Public Sub EveryHiddenFieldThatSaveReadsHasAVisibleBoxBeforeIt()
        Dim html As String = SignedIn(AllRights).Open(OpPath(NewCode("P"), "1"))
        ' Group 1 captures the tag just before each hidden hdntxt or hdnDial input, and group 2
        ' captures that input's name.
        Dim fields As MatchCollection = Regex.Matches(html, "(<[^>]*>)\s*<input name=""(hdntxt\w+|hdnDial\w+)""[^>]*type=""hidden""")
        ' Pins the count at 62, so adding or removing a hidden field makes this test fail until
        ' the number is updated.
        Assert.That(fields.Count, Iz.EqualTo(62))
        For Each field As Match In fields
            ' The preceding tag must open a text or number input that is not itself hidden. The
            ' field name is passed as the failure message, so a failure names the field at fault.
            Assert.That(field.Groups(1).Value, Does.Match("^<input type=""(text|number)""").And.Not.Contains("hidden"), field.Groups(2).Value)
        Next
    End Sub

    <Test>
    Public Sub OutpatientOpensWithListsAndTheStoredExamination()
        Dim ptNo As String = NewCode("P")
        ' vsc_slno '7' ties this row to the visit opened below. eec_uavod1 and eec_armodsph come
        ' back in ddlvisionunaidedsphR and hdntxtarmSphR.
        Dim eyeCode As Integer = Scalar("INSERT INTO eye_examination (pt_no, do_code, vsc_slno, pat_type, eec_comment, eec_uavod1, eec_armodsph) VALUES ($1, 'D1', '7', 'O', 'seen', '6/9', '-0.50') RETURNING eye_code", ptNo)
        Dim page As Browser = SignedIn(AllRights)
        page.Open(OpPath(ptNo, "7"))
        StringAssert.DoesNotContain("ShowError('", page.Html)
        ' The vision list has 25 entries, starting with the Select placeholder and ending with
        ' NOPL.
        Assert.That(page.Options("ddlvisionSCR"), Has.Length.EqualTo(25))
        Assert.That(page.Options("ddlvisionSCR").First(), Iz.EqualTo("Select"))
        Assert.That(page.Options("ddlvisionSCR").Last(), Iz.EqualTo("NOPL"))
        Assert.That(page.Options("ddladdSCR"), Iz.EqualTo({"Select", "N6", "N8", "N10", "N12", "N18", "N24", "N36", "<N36", "NI"}))
        ' "E" in hidMode means an existing examination was loaded, and hidEyeCode carries its key.
        Assert.That(page.Field("hidMode"), Iz.EqualTo("E"))
        Assert.That(page.Field("hidEyeCode"), Iz.EqualTo(eyeCode.ToString()))
        Assert.That(page.Field("txtadvice"), Iz.EqualTo("seen"))
        Assert.That(page.Field("ddlvisionunaidedsphR"), Iz.EqualTo("6/9"))
        Assert.That(page.Field("hdntxtarmSphR"), Iz.EqualTo("-0.50"))

        ' Visit 8 has no examination, so the mode and the advice box are both empty.
        page.Open(OpPath(ptNo, "8"))
        Assert.That(page.Field("hidMode"), Iz.EqualTo(""))
        Assert.That(page.Field("txtadvice"), Iz.EqualTo(""))
    End Sub

    <Test>
    Public Sub InpatientOpensWithTheAdmissionsExaminationAndPreviousVisits()
        Dim ptNo As String = NewCode("P")
        ' ON CONFLICT DO NOTHING lets every test insert the shared doctor D1 without a key clash.
        ' The name is checked later in the previous-visits table.
        Scalar("INSERT INTO doctor (do_code, doc_name) VALUES ('D1', 'Dr Rao') ON CONFLICT DO NOTHING")
        Dim eyeCode As Integer = NewInpatientExam(ptNo, "IP1", NewAdmission(ptNo, "IP1"), "ward round")
        Dim page As Browser = SignedIn(AllRights)
        page.Open(IpPath(ptNo, "IP1"))
        Assert.That(page.Field("txtadvice"), Iz.EqualTo("ward round"))
        Assert.That(page.Field("hidMode"), Iz.EqualTo("E"))
        ' The previous-visits row shows serial 1, the visit date as dd/MM/yyyy and the doctor's
        ' name. Its data-eyecode holds the examination key used for loading.
        StringAssert.Contains("<td>1</td>", page.Html)
        StringAssert.Contains("<td>01/12/2026</td>", page.Html)
        StringAssert.Contains("<td>Dr Rao</td>", page.Html)
        StringAssert.Contains("data-eyecode='" & eyeCode & "'", page.Html)

        ' IP2 has no consultation or examination, so the page shows its empty-data message.
        page.Open(IpPath(ptNo, "IP2"))
        StringAssert.Contains("Data Not Found", page.Html)
    End Sub

    <Test>
    Public Sub InpatientWithAnAdmitDateInAnotherFormStillOpensAndReportsTheFailure()
        Dim ptNo As String = NewCode("P")
        Dim page As Browser = SignedIn(AllRights)
        ' An admit date in yyyy-MM-dd form is not accepted, yet the form still renders.
        page.Open(IpPath(ptNo, "IP1", "2026-12-01"))
        StringAssert.Contains("id=""eyeexamination""", page.Html)
        StringAssert.Contains("ShowError('Error','Failed to Load Spectacle Prescription.');", page.Html)
        ' The log line ends with the full request address, query string included, after "Exception
        ' Path : ".
        StringAssert.Contains("Invalid Admit Date Exception Path : " & IpPath(ptNo, "IP1", "2026-12-01"), File.ReadAllText(LogFile))
    End Sub

    <Test>
    Public Sub AllFiveRightsShowEveryTabWithMainEntryOpen()
        Dim html As String = SignedIn(AllRights).Open(OpPath(NewCode("P"), "1"))
        StringAssert.Contains("id=""TabSection""", html)
        StringAssert.Contains("name=""btSave""", html)
        StringAssert.DoesNotContain("$('#tabMainEntry').css('display','none');", html)
        ' Tab 2 is both hidden and shown. The show comes after the hide, and the startup scripts
        ' run in page order, so the tab ends up visible.
        Assert.That(html.LastIndexOf("$('#tab2').show();"), Iz.GreaterThan(html.IndexOf("$('#tab2').hide();")))
    End Sub

    <Test>
    Public Sub SomeRightsShowOnlyTheirTabsAndOpenTheLowest()
        ' These two rights open the detailed-entry and other-procedure tabs but not main entry.
        ' The lowest allowed tab, detailed entry, is marked active.
        Dim html As String = SignedIn("EYEEXAMOTHERPROC", "EYEEXAMARMIOPNCT").Open(OpPath(NewCode("P"), "1"))
        StringAssert.Contains("$('#tabDetailedEntry').show();", html)
        StringAssert.Contains("$('#tabOtherProcdure').show();", html)
        StringAssert.DoesNotContain("$('#tabMainEntry').show();", html)
        StringAssert.Contains("$('#tabDetailedEntry').find('a').addClass('active');", html)
        ' Tab 1 is hidden first and then shown, and tab 4 is never shown.
        Assert.That(html.IndexOf("$('#tab1').show();"), Iz.GreaterThan(html.IndexOf("$('#tab1').hide();")))
        StringAssert.DoesNotContain("$('#tab4').show();", html)
    End Sub

    <Test>
    Public Sub NoRightsHideTheTabStripAndSave()
        Dim html As String = SignedIn().Open(OpPath(NewCode("P"), "1"))
        StringAssert.DoesNotContain("id=""TabSection""", html)
        StringAssert.DoesNotContain("name=""btSave""", html)
    End Sub

    <Test>
    Public Sub EntryFromCDReadsTheCRRights()
        Dim user As String = NewCode("U")
        ' Rights are granted under "CR" only, so they apply only when the page is entered with
        ' EntryFrom=CD.
        Grant(user, "CR", AllRights)
        Dim page As Browser = New Browser().SignIn(user)
        StringAssert.Contains("id=""TabSection""", page.Open(OpPath(NewCode("P"), "1") & "&EntryFrom=CD"))
        ' Without EntryFrom=CD the same user has no rights, so the tab strip is left out.
        StringAssert.DoesNotContain("id=""TabSection""", page.Open(OpPath(NewCode("P"), "1")))
    End Sub

    <Test>
    Public Sub SavingANewOutpatientExaminationStoresItUnderTheVisitsConsultation()
        Dim ptNo As String = NewCode("P")
        Dim opnKey As Integer = Scalar("INSERT INTO op_consultation (vsc_slno, pt_no, do_code, visit_date) VALUES ('3', $1, 'D1', '2026-12-01') RETURNING opn_key", ptNo)
        Dim page As Browser = SignedIn(AllRights)
        page.Open(OpPath(ptNo, "3"))
        ' The apostrophe in the advice checks that the text survives the save and the reload
        ' unchanged.
        page.PostBack(SaveClick(New Dictionary(Of String, String) From {{"hdntxtsphSCR", "+1.25"}, {"txtaxisSCR", "90"}, {"ddlvisionSCR", "6/9"}, {"txtadvice", "O'Brien to review"}}))
        StringAssert.Contains("ShowSuccess();NextPage();", page.Html)
        ' The doubled quote is the SQL literal for O'Brien. The row must carry the visit
        ' consultation's opn_key and pat_type 'O'.
        Assert.That(Scalar("SELECT count(*) FROM eye_examination WHERE pt_no = $1 AND opn_key = $2 AND pat_type = 'O' AND eec_subcorrectionodsph = '+1.25' AND eec_comment = 'O''Brien to review'", ptNo, opnKey), Iz.EqualTo(1))
        Assert.That(page.Field("hidMode"), Iz.EqualTo("E"))
        Assert.That(page.Field("hdntxtsphSCR"), Iz.EqualTo("+1.25"))
        Assert.That(page.Field("txtaxisSCR"), Iz.EqualTo("90"))
        Assert.That(page.Field("ddlvisionSCR"), Iz.EqualTo("6/9"))
        Assert.That(page.Field("txtadvice"), Iz.EqualTo("O'Brien to review"))
    End Sub

    <Test>
    Public Sub SavingAnOutpatientExaminationWithoutAConsultationStoresOne()
        Dim ptNo As String = NewCode("P")
        Dim page As Browser = SignedIn(AllRights)
        page.Open(OpPath(ptNo, "4"))
        ' Saving with no fields entered still stores a row.
        page.PostBack(SaveClick(New Dictionary(Of String, String)))
        Assert.That(Scalar("SELECT count(*) FROM eye_examination WHERE pt_no = $1", ptNo), Iz.EqualTo(1))
        ' Because visit 4 had no consultation, the save creates one with doctor D1.
        Assert.That(Scalar("SELECT count(*) FROM op_consultation WHERE pt_no = $1 AND vsc_slno = '4' AND do_code = 'D1' AND visit_date = '2026-12-01'", ptNo), Iz.EqualTo(1))
    End Sub

    <Test>
    Public Sub SavingAnInpatientExaminationStoresItUnderTheAdmissionsConsultation()
        Dim ptNo As String = NewCode("P")
        Dim opnKey As Integer = NewAdmission(ptNo, "IP5")
        Dim page As Browser = SignedIn(AllRights)
        page.Open(IpPath(ptNo, "IP5"))
        ' txtNCTR is stored in eec_iopnctod1, and the row takes the admission's opn_key, ip_no and
        ' visit date.
        page.PostBack(SaveClick(New Dictionary(Of String, String) From {{"txtNCTR", "14"}}))
        StringAssert.Contains("ShowSuccess();NextPage();", page.Html)
        Assert.That(Scalar("SELECT count(*) FROM eye_examination WHERE pt_no = $1 AND ip_no = 'IP5' AND pat_type = 'I' AND opn_key = $2 AND visit_date = '2026-12-01' AND eec_iopnctod1 = '14'", ptNo, opnKey), Iz.EqualTo(1))
        Assert.That(page.Field("txtNCTR"), Iz.EqualTo("14"))
    End Sub

    <Test>
    Public Sub SavingFromCDStoresTheUsersCodeAsNSUSCode()
        Dim user As String = NewCode("U")
        Grant(user, "CR", AllRights)
        Dim ptNo As String = NewCode("P")
        Dim page As Browser = New Browser().SignIn(user)
        page.Open(OpPath(ptNo, "6") & "&EntryFrom=CD")
        page.PostBack(SaveClick(New Dictionary(Of String, String)))
        StringAssert.Contains("ShowSuccess();NextPage();", page.Html)
        ' Coming from CD, the signed-in user's code is recorded in nsus_code.
        Assert.That(Scalar("SELECT nsus_code FROM eye_examination WHERE pt_no = $1", ptNo), Iz.EqualTo(user))
    End Sub

    <Test>
    Public Sub SavingChangesUpdatesTheSameRow()
        Dim ptNo As String = NewCode("P")
        Dim page As Browser = SignedIn(AllRights)
        page.Open(OpPath(ptNo, "2"))
        page.PostBack(SaveClick(New Dictionary(Of String, String) From {{"txtadvice", "first"}}))
        ' The second save must update the row written by the first, so the count stays at 1 and
        ' the comment holds the later text.
        page.PostBack(SaveClick(New Dictionary(Of String, String) From {{"txtadvice", "second"}}))
        StringAssert.Contains("ShowSuccess();NextPage();", page.Html)
        Assert.That(Scalar("SELECT count(*) FROM eye_examination WHERE pt_no = $1", ptNo), Iz.EqualTo(1))
        Assert.That(Scalar("SELECT eec_comment FROM eye_examination WHERE pt_no = $1", ptNo), Iz.EqualTo("second"))
        Assert.That(page.Field("txtadvice"), Iz.EqualTo("second"))
    End Sub

    <Test>
    Public Sub SavingAgainFromCDWhenTheAdmissionsExaminationDidNotLoadReportsNothingSaved()
        Dim user As String = NewCode("U")
        Grant(user, "CR", AllRights)
        Dim ptNo As String = NewCode("P")
        ' The admission exists but has no examination yet.
        NewAdmission(ptNo, "IP6")
        Dim page As Browser = New Browser().SignIn(user)
        page.Open(IpPath(ptNo, "IP6") & "&EntryFrom=CD")
        page.PostBack(SaveClick(New Dictionary(Of String, String) From {{"txtNCTR", "14"}}))
        ' After the first save from CD, hidEyeCode is still empty.
        Assert.That(page.Field("hidEyeCode"), Iz.EqualTo(""))
        ' The next save then reports failure, and the log records "Spectacle Prescription not
        ' saved" with the request address.
        page.PostBack(SaveClick(New Dictionary(Of String, String) From {{"txtNCTR", "15"}}))
        StringAssert.Contains("ShowError('Error','Failed to Save Spectacle Prescription.');", page.Html)
        StringAssert.Contains("Method : Save , Exception: Spectacle Prescription not saved Exception Path : " & IpPath(ptNo, "IP6") & "&EntryFrom=CD", File.ReadAllText(LogFile))
    End Sub

    <Test>
    Public Sub LoadingAnEarlierInpatientExaminationFillsTheForm()
        Dim ptNo As String = NewCode("P")
        ' This examination belongs to the admission, so it is the one the page opens with.
        NewInpatientExam(ptNo, "IP3", NewAdmission(ptNo, "IP3"), "today")
        ' opn_key 0 keeps this examination out of the admission, so it only appears as a previous
        ' visit.
        Dim earlier As Integer = NewInpatientExam(ptNo, "IP3", 0, "last week")
        Dim page As Browser = SignedIn(AllRights)
        page.Open(IpPath(ptNo, "IP3"))
        Assert.That(page.Field("txtadvice"), Iz.EqualTo("today"))
        ' Posting __EVENTTARGET btnLoad with hdnPrevEyecode runs the load without btSave. The form
        ' then shows that examination and takes its key into hidEyeCode.
        page.PostBack(New Dictionary(Of String, String) From {{"__EVENTTARGET", "btnLoad"}, {"hdnPrevEyecode", earlier.ToString()}})
        Assert.That(page.Field("txtadvice"), Iz.EqualTo("last week"))
        Assert.That(page.Field("hidEyeCode"), Iz.EqualTo(earlier.ToString()))
    End Sub

    <Test>
    Public Sub SignedOutGoesToSignInAndBack()
        Dim path As String = OpPath(NewCode("P"), "1")
        Dim page As New Browser
        page.Open(path)
        ' With no one signed in, the page redirects to Login.aspx with the requested address in
        ' ReturnUrl.
        StringAssert.Contains("/Login.aspx?ReturnUrl=", page.Url)
        page.Open("/Login.aspx?HoCode=H1&UserCode=" & NewCode("U") & "&UserName=Tester&ReturnUrl=" & Uri.EscapeDataString(path))
        ' Signing in with codes in the query string leads back to the requested page under
        ' Browser.Root.
        Assert.That(page.Url, Iz.EqualTo(Browser.Root & path))
        StringAssert.Contains("id=""eyeexamination""", page.Html)
    End Sub

    <Test>
    Public Sub SaveThatFailsStoresNothingAndReportsTheFailure()
        Dim ptNo As String = NewCode("P")
        Dim page As Browser = SignedIn(AllRights)
        ' The admit date in the wrong form makes the save fail.
        page.Open(IpPath(ptNo, "IP4", "2026-12-01"))
        page.PostBack(SaveClick(New Dictionary(Of String, String) From {{"txtadvice", "lost"}}))
        StringAssert.Contains("ShowError('Error','Failed to Save Spectacle Prescription.');", page.Html)
        ' No examination row is stored, and the log names the Save method and the invalid admit
        ' date.
        Assert.That(Scalar("SELECT count(*) FROM eye_examination WHERE pt_no = $1", ptNo), Iz.EqualTo(0))
        StringAssert.Contains("Method : Save , Exception: Invalid Admit Date Exception Path : " & IpPath(ptNo, "IP4", "2026-12-01"), File.ReadAllText(LogFile))
    End Sub
End Class
