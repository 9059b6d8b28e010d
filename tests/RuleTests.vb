Imports NUnit.Framework

''' <summary>
''' The rules that the jobs rest on: how values are stored and shown again.
''' </summary>
<TestFixture>
Public Class RuleTests

    ''' <summary>
    ''' Each call signs in a fresh user with every right and its own browser, so reopening drops the
    ''' earlier session's state.
    ''' </summary>
    Private Shared Function OpenOutpatient(ByVal ptNo As String) As Browser
        Dim page As Browser = SignedIn(AllRights)
        page.Open(OpPath(ptNo, "1"))
        Return page
    End Function

    <Test>
    Public Sub ASelectLeftUnchosenComesBackUnchosen()
        Dim ptNo As String = NewCode("P")
        Dim page As Browser = OpenOutpatient(ptNo)
        ' Only the right-eye select is changed; the left one is posted with whatever value Form
        ' reads from the page.
        page.PostBack(New Dictionary(Of String, String) From {{"btSave", "Save"}, {"ddlvisionSCR", "6/6"}})
        ' The untouched left select must be stored as NULL, not as its placeholder text.
        Assert.That(Scalar("SELECT eec_subcorrectionos IS NULL FROM eye_examination WHERE pt_no = $1", ptNo), Iz.True)
        ' Reloading proves the NULL comes back as the placeholder without an error.
        page = OpenOutpatient(ptNo)
        StringAssert.DoesNotContain("ShowError('", page.Html)
        Assert.That(page.Field("ddlvisionSCL"), Iz.EqualTo("Select"))
        Assert.That(page.Field("ddlvisionSCR"), Iz.EqualTo("6/6"))
    End Sub

    <Test>
    Public Sub AQuoteInThePatientNumberFindsItsRow()
        ' The quote sits inside the patient number, and the row is inserted through a parameter.
        Dim ptNo As String = NewCode("O'P")
        Scalar("INSERT INTO eye_examination (pt_no, do_code, vsc_slno, eec_comment) VALUES ($1, 'D1', '1', 'found')", ptNo)
        Assert.That(OpenOutpatient(ptNo).Field("txtadvice"), Iz.EqualTo("found"))
    End Sub

    <Test>
    Public Sub AStoredZeroOrNullInAMeasurementShowsBlank()
        Dim ptNo As String = NewCode("P")
        ' Zero, NULL and 14 cover the three stored cases.
        Scalar("INSERT INTO eye_examination (pt_no, do_code, vsc_slno, een_schiotzre, een_schiotzle, een_cctre) VALUES ($1, 'D1', '1', 0, NULL, 14)", ptNo)
        Dim page As Browser = OpenOutpatient(ptNo)
        StringAssert.DoesNotContain("ShowError('", page.Html)
        ' A stored zero shows blank, like NULL.
        Assert.That(page.Field("txtSchRE"), Iz.EqualTo(""))
        Assert.That(page.Field("txtSchLE"), Iz.EqualTo(""))
        Assert.That(page.Field("txtCctRE"), Iz.EqualTo("14"))
    End Sub
End Class
