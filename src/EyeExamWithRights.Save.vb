Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Partial Class EMR_EyeExamWithRights

    Inherits System.Web.UI.Page
#Region "Spectacle Prescription"
    ''' <summary>
    ''' Builds one eye-exam and spectacle record from the query string, the session and the form
    ''' controls, then creates or updates it through SpectacleBLL and tells the browser the outcome
    ''' through scripts. The entry source sets the context: "CD" entries carry only the user code,
    ''' "OP" entries take their key from the outpatient consultation, and any other value is handled
    ''' as inpatient, with the key taken from the consultation found by admit date. hidMode chooses
    ''' the call: when it is empty the record is created and hidMode is set to "E", so a later save
    ''' on the same page updates it instead. Any exception, including the one raised when the
    ''' business layer returns False, is logged, shows an error and returns False. The save button
    ''' is re-enabled on every outcome.
    ''' </summary>
    Private Function Save() As Boolean
        Save = True
        Dim objSpectacleBLL As New Cylaza.Mediware.CAS.Domain.SpectacleBLL()
        Dim objopconsult As New Cylaza.Mediware.CAS.Core.OpConsultDto
        Dim objopconsultBLL As New Cylaza.Mediware.CAS.Domain.OpConsultBLL
        Dim Spectacle As New Cylaza.Mediware.CAS.Core.SpectacleDto
        Dim objIpConsult As New Cylaza.Mediware.CAS.Core.IPConsultDto
        Dim objIpConsultBLL As New Cylaza.Mediware.CAS.Domain.IPConsultBLL
        ' dtVisitDate is filled by ConvertToDate and reused further down. On the inpatient path it
        ' holds the admit date when the consultation fields are first copied. On the outpatient
        ' path it keeps its default value until the visit date is parsed.
        Dim dtVisitDate As DateTime
        Try
            ' Request keys are matched without regard to case, so "PT_NO" here and "pt_no"
            ' elsewhere read the same value.
            Spectacle.ptno = Request("PT_NO")
            Spectacle.docode = Request("DoCode")
            ' A "CD" entry sets only NSUS_code and jumps past both consultation lookups. us_code,
            ' opn_key and Pat_type stay unset, and both consultation objects stay as newly
            ' constructed.
            If Request("EntryFrom") = "CD" Then
                Spectacle.NSUS_code = Session("UserCode")
                GoTo skip
            End If

            ' Only "OP" takes this branch. The spectacle is keyed to the outpatient consultation
            ' found for this visit, patient and doctor.
            If Request("OPIP") = "OP" Then
                objopconsult = objopconsultBLL.GetOpConsultation(Request("VisitNo"), Request("pt_no"), Request("DoCode"), "N")
                Spectacle.us_code = Session("UserCode")
                Spectacle.opn_key = objopconsult.OpnKey
                Spectacle.Pat_type = "O"
            Else

                ' Every OPIP value other than "OP", including a missing one, lands here. Admitdate
                ' must parse day-first, or the exception goes straight to the failure path before
                ' anything is saved.
                If objGenFun.ConvertToDate(Request("Admitdate"), dtVisitDate, "dd/MM/yyyy") = False Then Throw New Exception("Invalid Admit Date")

                ' The admit date parsed above is part of the lookup, so an unparsable date never
                ' reaches this call.
                objIpConsult = objIpConsultBLL.GetIPConsultation(Request("IPno"), Request("pt_no"), Request("DoCode"), dtVisitDate, Request("CvSlno"), Request("TrSlno"), DateTime.MinValue)
                Spectacle.Pat_type = "I"
                Spectacle.us_code = Session("UserCode")
                Spectacle.opn_key = objIpConsult.OpnKey
            End If
skip:
            ' VisitNo fills both visit serial fields. IPno is copied whatever the patient type.
            Spectacle.VisitSlNo = Request("VisitNo")
            Spectacle.vsc_slno = Request("VisitNo")
            Spectacle.IPNo = Request("IPno")


            ' Each list shows "Select" as its placeholder. That text is stored as an empty string,
            ' so an untouched list saves blank instead of the word. If a list has no items,
            ' SelectedItem is Nothing and the resulting exception ends in the failure path.
            Spectacle.CTestR = IIf(ddlcovertestR.SelectedItem.Text = "Select", "", ddlcovertestR.SelectedItem.Text)
            Spectacle.CtestL = IIf(ddlcovertestL.SelectedItem.Text = "Select", "", ddlcovertestL.SelectedItem.Text)
            Spectacle.OMoveR = IIf(ddlocularmoveR.SelectedItem.Text = "Select", "", ddlocularmoveR.SelectedItem.Text)
            Spectacle.OMoveL = IIf(ddlocularmoveL.SelectedItem.Text = "Select", "", ddlocularmoveL.SelectedItem.Text)
            Spectacle.PReactionR = IIf(ddlpupilReactionR.SelectedItem.Text = "Select", "", ddlpupilReactionR.SelectedItem.Text)
            Spectacle.PReactionL = IIf(ddlpupilreactionL.SelectedItem.Text = "Select", "", ddlpupilreactionL.SelectedItem.Text)

            ' Free text is trimmed and each apostrophe is doubled, so "  don't " is stored as
            ' "don''t". The empty check only keeps an empty box empty, which Trim alone would also
            ' do.
            Spectacle.Service = IIf(txtservice.Value.Trim = "", "", txtservice.Value.Trim.Replace("'", "''"))
            Spectacle.Comment = IIf(txtadvice.Value.Trim = "", "", txtadvice.Value.Trim.Replace("'", "''"))


            ' The refraction values below follow the same trim and quote-doubling rule, one right
            ' and one left eye value per pair.
            Spectacle.armSphR = IIf(hdntxtarmSphR.Value.Trim = "", "", hdntxtarmSphR.Value.Trim.Replace("'", "''"))
            Spectacle.armSphL = IIf(hdntxtspharmL.Value.Trim = "", "", hdntxtspharmL.Value.Trim.Replace("'", "''"))
            Spectacle.armCylR = IIf(hdntxtcylarmR.Value.Trim = "", "", hdntxtcylarmR.Value.Trim.Replace("'", "''"))
            Spectacle.armCylL = IIf(hdntxtcylarmL.Value.Trim = "", "", hdntxtcylarmL.Value.Trim.Replace("'", "''"))
            Spectacle.armAxisR = IIf(txtaxisarmR.Value.Trim = "", "", txtaxisarmR.Value.Trim.Replace("'", "''"))
            Spectacle.armAxisL = IIf(txtaxisarmL.Value.Trim = "", "", txtaxisarmL.Value.Trim.Replace("'", "''"))

            Spectacle.PgpSphR = IIf(hdntxtsphPowerR.Value.Trim = "", "", hdntxtsphPowerR.Value.Trim.Replace("'", "''"))
            Spectacle.PgpSphL = IIf(hdntxtsphpowerL.Value.Trim = "", "", hdntxtsphpowerL.Value.Trim.Replace("'", "''"))
            Spectacle.PgpCylR = IIf(hdntxtcylpowerR.Value.Trim = "", "", hdntxtcylpowerR.Value.Trim.Replace("'", "''"))
            Spectacle.PgpCylL = IIf(hdntxtcylpowerL.Value.Trim = "", "", hdntxtcylpowerL.Value.Trim.Replace("'", "''"))
            Spectacle.PgpAxisR = IIf(txtaxispowerR.Value.Trim = "", "", txtaxispowerR.Value.Trim.Replace("'", "''"))
            Spectacle.PgpAxisL = IIf(txtaxispowerL.Value.Trim = "", "", txtaxispowerL.Value.Trim.Replace("'", "''"))
            ' The vision lists in this block use the same "Select"-to-empty rule as the lists
            ' above.
            Spectacle.PgpVisionR = IIf(ddlvisionpowerR.SelectedItem.Text = "Select", "", ddlvisionpowerR.SelectedItem.Text)
            Spectacle.PgpVisionL = IIf(ddlvisionpowerL.SelectedItem.Text = "Select", "", ddlvisionpowerL.SelectedItem.Text)
            Spectacle.PgpAddR = IIf(hdntxtaddPGPR.Value.Trim = "", "", hdntxtaddPGPR.Value.Trim.Replace("'", "''"))
            Spectacle.PgpAddL = IIf(hdntxtaddPGPL.Value.Trim = "", "", hdntxtaddPGPL.Value.Trim.Replace("'", "''"))
            Spectacle.PgpAddVisionR = IIf(ddladdPGPR.SelectedItem.Text = "Select", "", ddladdPGPR.SelectedItem.Text)
            Spectacle.PgpAddVisionL = IIf(ddladdPGPL.SelectedItem.Text = "Select", "", ddladdPGPL.SelectedItem.Text)

            Spectacle.PgDurationtxt = IIf(txtpgduration.Value.Trim = "", "", txtpgduration.Value.Trim.Replace("'", "''"))
            ' This list is read by its Value, not by its shown text, so its placeholder option
            ' must carry the value "Select" to be stored as blank.
            Spectacle.PgDurationddl = IIf(ddlPgduration.Value = "Select", "", ddlPgduration.Value)

            ' Unaided and aided vision readings come only from lists, so their text is stored
            ' without trimming or quote doubling.
            Spectacle.UavSPhR = IIf(ddlvisionunaidedsphR.SelectedItem.Text = "Select", "", ddlvisionunaidedsphR.SelectedItem.Text)
            Spectacle.UavSphL = IIf(ddlvisionunaidedsphL.SelectedItem.Text = "Select", "", ddlvisionunaidedsphL.SelectedItem.Text)
            Spectacle.UavCylR = IIf(ddlvisionunaidedcylR.SelectedItem.Text = "Select", "", ddlvisionunaidedcylR.SelectedItem.Text)
            Spectacle.UavCylL = IIf(ddlvisionunaidedcylL.SelectedItem.Text = "Select", "", ddlvisionunaidedcylL.SelectedItem.Text)
            Spectacle.UavPhR = IIf(ddlvisionunaidedPHR.SelectedItem.Text = "Select", "", ddlvisionunaidedPHR.SelectedItem.Text)
            Spectacle.UavPhL = IIf(ddlvisionunaidedPHL.SelectedItem.Text = "Select", "", ddlvisionunaidedPHL.SelectedItem.Text)
            Spectacle.AidedavSPhR = IIf(ddlvisionaidedsphR.SelectedItem.Text = "Select", "", ddlvisionaidedsphR.SelectedItem.Text)
            Spectacle.AidedavSphL = IIf(ddlvisionaidedsphL.SelectedItem.Text = "Select", "", ddlvisionaidedsphL.SelectedItem.Text)
            Spectacle.AidedavCylR = IIf(ddlvisionaidedcylR.SelectedItem.Text = "Select", "", ddlvisionaidedcylR.SelectedItem.Text)
            Spectacle.AidedavCylL = IIf(ddlvisionaidedcylL.SelectedItem.Text = "Select", "", ddlvisionaidedcylL.SelectedItem.Text)
            Spectacle.AidedavPhR = IIf(ddlvisionaidedPHR.SelectedItem.Text = "Select", "", ddlvisionaidedPHR.SelectedItem.Text)
            Spectacle.AidedavPhL = IIf(ddlvisionaidedPHL.SelectedItem.Text = "Select", "", ddlvisionaidedPHL.SelectedItem.Text)

            ' The dilation drug is free text and follows the same trim and quote-doubling rule.
            Spectacle.Drug = IIf(txtdrugfordilation.Value.Trim = "", "", txtdrugfordilation.Value.Trim.Replace("'", "''"))

            Spectacle.SubcSphR = IIf(hdntxtsphSCR.Value.Trim = "", "", hdntxtsphSCR.Value.Trim.Replace("'", "''"))
            Spectacle.SubcSphL = IIf(hdntxtsphSCL.Value.Trim = "", "", hdntxtsphSCL.Value.Trim.Replace("'", "''"))
            Spectacle.SubcCylR = IIf(hdntxtcylSCR.Value.Trim = "", "", hdntxtcylSCR.Value.Trim.Replace("'", "''"))
            Spectacle.SubcCylL = IIf(hdntxtcylSCL.Value.Trim = "", "", hdntxtcylSCL.Value.Trim.Replace("'", "''"))
            Spectacle.SubcAxisR = IIf(txtaxisSCR.Value.Trim = "", "", txtaxisSCR.Value.Trim.Replace("'", "''"))
            Spectacle.SubcAxisL = IIf(txtaxisSCL.Value.Trim = "", "", txtaxisSCL.Value.Trim.Replace("'", "''"))
            Spectacle.SubcVisionR = IIf(ddlvisionSCR.SelectedItem.Text = "Select", "", ddlvisionSCR.SelectedItem.Text)
            Spectacle.SubcVisionL = IIf(ddlvisionSCL.SelectedItem.Text = "Select", "", ddlvisionSCL.SelectedItem.Text)
            Spectacle.SubcAddR = IIf(hdntxtaddSCR.Value.Trim = "", "", hdntxtaddSCR.Value.Trim.Replace("'", "''"))
            Spectacle.SubcAddL = IIf(hdntxtaddSCL.Value.Trim = "", "", hdntxtaddSCL.Value.Trim.Replace("'", "''"))
            Spectacle.SubcAddVisionR = IIf(ddladdSCR.SelectedItem.Text = "Select", "", ddladdSCR.SelectedItem.Text)
            Spectacle.SubcAddVisionL = IIf(ddladdSCL.SelectedItem.Text = "Select", "", ddladdSCL.SelectedItem.Text)


            Spectacle.PmtSphR = IIf(hdntxtsphPmtR.Value.Trim = "", "", hdntxtsphPmtR.Value.Trim.Replace("'", "''"))
            Spectacle.PmtSphL = IIf(hdntxtsphPmtL.Value.Trim = "", "", hdntxtsphPmtL.Value.Trim.Replace("'", "''"))
            Spectacle.PmtCylR = IIf(hdntxtcylPmtR.Value.Trim = "", "", hdntxtcylPmtR.Value.Trim.Replace("'", "''"))
            Spectacle.PmtCylL = IIf(hdntxtcylPmtL.Value.Trim = "", "", hdntxtcylPmtL.Value.Trim.Replace("'", "''"))
            Spectacle.PmtAxisR = IIf(txtaxisPmtR.Value.Trim = "", "", txtaxisPmtR.Value.Trim.Replace("'", "''"))
            Spectacle.PmtAxisL = IIf(txtaxisPmtL.Value.Trim = "", "", txtaxisPmtL.Value.Trim.Replace("'", "''"))
            Spectacle.PmtVisionR = IIf(ddlvisionPmtR.SelectedItem.Text = "Select", "", ddlvisionPmtR.SelectedItem.Text)
            Spectacle.PmtVisionL = IIf(ddlvisionPmtL.SelectedItem.Text = "Select", "", ddlvisionPmtL.SelectedItem.Text)
            Spectacle.PmtAddR = IIf(hdntxtaddPMTR.Value.Trim = "", "", hdntxtaddPMTR.Value.Trim.Replace("'", "''"))
            Spectacle.PmtAddL = IIf(hdntxtaddPMTL.Value.Trim = "", "", hdntxtaddPMTL.Value.Trim.Replace("'", "''"))
            Spectacle.PmtAddVisionR = IIf(ddladdPMTR.SelectedItem.Text = "Select", "", ddladdPMTR.SelectedItem.Text)
            Spectacle.PmtAddVisionL = IIf(ddladdPMTL.SelectedItem.Text = "Select", "", ddladdPMTL.SelectedItem.Text)

            Spectacle.AccSphR = IIf(hdntxtsphAccR.Value.Trim = "", "", hdntxtsphAccR.Value.Trim.Replace("'", "''"))
            Spectacle.AccSphL = IIf(hdntxtsphAccL.Value.Trim = "", "", hdntxtsphAccL.Value.Trim.Replace("'", "''"))
            Spectacle.AccCylR = IIf(hdntxtcylAccR.Value.Trim = "", "", hdntxtcylAccR.Value.Trim.Replace("'", "''"))
            Spectacle.AccCylL = IIf(hdntxtcylAccL.Value.Trim = "", "", hdntxtcylAccL.Value.Trim.Replace("'", "''"))
            Spectacle.AccAxisR = IIf(txtaxisAccR.Value.Trim = "", "", txtaxisAccR.Value.Trim.Replace("'", "''"))
            Spectacle.AccAxisL = IIf(txtaxisAccL.Value.Trim = "", "", txtaxisAccL.Value.Trim.Replace("'", "''"))
            Spectacle.AccVisionR = IIf(ddlvisionAccR.SelectedItem.Text = "Select", "", ddlvisionAccR.SelectedItem.Text)
            Spectacle.AccVisionL = IIf(ddlvisionAccL.SelectedItem.Text = "Select", "", ddlvisionAccL.SelectedItem.Text)
            Spectacle.AccAddR = IIf(hdntxtaddAccR.Value.Trim = "", "", hdntxtaddAccR.Value.Trim.Replace("'", "''"))
            Spectacle.AccAddL = IIf(hdntxtaddAccL.Value.Trim = "", "", hdntxtaddAccL.Value.Trim.Replace("'", "''"))
            Spectacle.AccAddVisionR = IIf(ddladdAccR.SelectedItem.Text = "Select", "", ddladdAccR.SelectedItem.Text)
            Spectacle.AccAddVisionL = IIf(ddladdAccL.SelectedItem.Text = "Select", "", ddladdAccL.SelectedItem.Text)

            Spectacle.IopNctR = IIf(txtNCTR.Value.Trim = "", "", txtNCTR.Value.Trim.Replace("'", "''"))
            Spectacle.IopNctL = IIf(txtNCTL.Value.Trim = "", "", txtNCTL.Value.Trim.Replace("'", "''"))
            ' These lists are read by Value, and only an empty value becomes "". Their placeholder
            ' option therefore needs an empty value to be stored as blank.
            Spectacle.IopVisionR = IIf(ddlNCTR.Value.Trim = "", "", ddlNCTR.Value.Trim.Replace("'", "''"))
            Spectacle.IopVisionL = IIf(ddlNCTL.Value.Trim = "", "", ddlNCTL.Value.Trim.Replace("'", "''"))

            Spectacle.IopAtR = IIf(txtATR.Value.Trim = "", "", txtATR.Value.Trim.Replace("'", "''"))
            Spectacle.IopAtL = IIf(txtATL.Value.Trim = "", "", txtATL.Value.Trim.Replace("'", "''"))
            Spectacle.IopAtVisionR = IIf(ddlATR.Value.Trim = "", "", ddlATR.Value.Trim.Replace("'", "''"))
            Spectacle.IopAtVisionL = IIf(ddlATL.Value.Trim = "Select", "", ddlATL.Value.Trim.Replace("'", "''"))

            Spectacle.RetinoRV = IIf(hdntxtRetinoRV.Value.Trim = "", "", hdntxtRetinoRV.Value.Trim.Replace("'", "''"))
            Spectacle.RetinoRH = IIf(hdntxtRetinoRH.Value.Trim = "", "", hdntxtRetinoRH.Value.Trim.Replace("'", "''"))
            Spectacle.RetinoLV = IIf(hdntxtRetinoLV.Value.Trim = "", "", hdntxtRetinoLV.Value.Trim.Replace("'", "''"))
            Spectacle.RetinoLH = IIf(hdntxtRetinoLH.Value.Trim = "", "", hdntxtRetinoLH.Value.Trim.Replace("'", "''"))

            ' The hospital code comes from the session, not the request, so it follows the
            ' signed-in user's hospital.
            Spectacle.HospitalCode = Session("HoCode")

            ' For non-"CD" entries the visit identifiers are copied onto objopconsult. That object
            ' is passed to Create and SaveEye even for inpatients, so it is filled here as well.
            If Request("EntryFrom") <> "CD" Then
                objopconsult.VisitDate = dtVisitDate
                objopconsult.DoctorCode = Request("DoCode")
                objopconsult.VisitSlNo = Request("VisitNo")
                objopconsult.PatientNo = Request("pt_no")
                objopconsult.UserCode = Session("UserCode")

                ' The visit date is parsed only now on the outpatient path. It replaces the
                ' default copied just above, and Spectacle.VisitDate is set only here or in the
                ' inpatient branch, so "CD" entries leave it unset.
                If Request("OPIP") = "OP" Then
                    If objGenFun.ConvertToDate(Request("VisitDate"), dtVisitDate, "dd/MM/yyyy") = False Then Throw New Exception("Invalid Visit Date")

                    Spectacle.VisitDate = dtVisitDate
                    objopconsult.VisitDate = dtVisitDate
                    objopconsult.DoctorCode = Request("DoCode")
                    objopconsult.VisitSlNo = Request("VisitNo")
                    objopconsult.PatientNo = Request("pt_no")
                    objopconsult.UserCode = Session("UserCode")
                Else

                    ' The admit date is parsed again into dtVisitDate, giving the same value as
                    ' the first parse. The inpatient consultation takes IPno as its visit serial
                    ' number.
                    If objGenFun.ConvertToDate(Request("Admitdate"), dtVisitDate, "dd/MM/yyyy") = False Then Throw New Exception("Invalid Admit Date")

                    Spectacle.VisitDate = dtVisitDate
                    objIpConsult.VisitDate = dtVisitDate
                    objIpConsult.DoctorCode = Request("DoCode")
                    objIpConsult.VisitSlNo = Request("IPno")
                    objIpConsult.PatientNo = Request("pt_no")
                    objIpConsult.UserCode = Session("UserCode")
                    objIpConsult.CVSlno = Request("CvSlno")
                    objIpConsult.TRSlno = Session("TrSlno")
                End If
            End If




            ' The dilated-exam fields are paired with controls by these assignments, not by
            ' matching names. When a control is renamed or moved, check each pairing here.
            Spectacle.EEC_DIALWetretODV = IIf(hdntxtsphpowerR2Dial.Value.Trim = "", "", hdntxtsphpowerR2Dial.Value.Trim.Replace("'", "''"))
            Spectacle.EEC_DIALWetretODH = IIf(hdntxtsphpowerL2Dial.Value.Trim = "", "", hdntxtsphpowerL2Dial.Value.Trim.Replace("'", "''"))
            Spectacle.EEC_DIALWetretOSV = IIf(hdntxtcylpowerR2Dial.Value.Trim = "", "", hdntxtcylpowerR2Dial.Value.Trim.Replace("'", "''"))
            Spectacle.EEC_DIALWetretOSH = IIf(hdntxtcylpowerL2Dial.Value.Trim = "", "", hdntxtcylpowerL2Dial.Value.Trim.Replace("'", "''"))

            Spectacle.EEC_DIALSubjODSPH = IIf(hdntxtsphAccRDial.Value.Trim = "", "", hdntxtsphAccRDial.Value.Trim.Replace("'", "''"))
            Spectacle.EEC_DIALSubjOSSPH = IIf(hdntxtsphAccLDial.Value.Trim = "", "", hdntxtsphAccLDial.Value.Trim.Replace("'", "''"))
            Spectacle.EEC_DIALSubjODCYL = IIf(hdntxtcylAccRDial.Value.Trim = "", "", hdntxtcylAccRDial.Value.Trim.Replace("'", "''"))
            Spectacle.EEC_DIALSubjOSCYL = IIf(hdntxtcylAccLDial.Value.Trim = "", "", hdntxtcylAccLDial.Value.Trim.Replace("'", "''"))
            Spectacle.EEC_DIALSubjODAxis = IIf(txtaxisSCRDial.Value.Trim = "", "", txtaxisSCRDial.Value.Trim.Replace("'", "''"))
            Spectacle.EEC_DIALSubjOSAxis = IIf(txtaxisSCLtxtaxisSCL.Value.Trim = "", "", txtaxisSCLtxtaxisSCL.Value.Trim.Replace("'", "''"))
            Spectacle.EEC_DIALSubjADDOD = IIf(hdntxtaddAccRDial.Value.Trim = "", "", hdntxtaddAccRDial.Value.Trim.Replace("'", "''"))
            Spectacle.EEC_DIALSubjADDOS = IIf(hdntxtaddAccLDial.Value.Trim = "", "", hdntxtaddAccLDial.Value.Trim.Replace("'", "''"))


            Spectacle.EEC_DIALPMTODSPH = IIf(hdntxtsphSCRDial.Value.Trim = "", "", hdntxtsphSCRDial.Value.Trim.Replace("'", "''"))
            Spectacle.EEC_DIALPMTOSSPH = IIf(hdntxtsphSCLDial.Value.Trim = "", "", hdntxtsphSCLDial.Value.Trim.Replace("'", "''"))
            Spectacle.EEC_DIALPMTODCYL = IIf(hdntxtcylSCRDial.Value.Trim = "", "", hdntxtcylSCRDial.Value.Trim.Replace("'", "''"))
            Spectacle.EEC_DIALPMTOSCYL = IIf(hdntxtcylSCLDial.Value.Trim = "", "", hdntxtcylSCLDial.Value.Trim.Replace("'", "''"))
            Spectacle.EEC_DIALPMTODAxis = IIf(txtaxisPmtRDial.Value.Trim = "", "", txtaxisPmtRDial.Value.Trim.Replace("'", "''"))
            Spectacle.EEC_DIALPMTOSAxis = IIf(txtaxisPmtLDial.Value.Trim = "", "", txtaxisPmtLDial.Value.Trim.Replace("'", "''"))
            Spectacle.EEC_DIALPMTADDOD = IIf(hdntxtaddSCRDial.Value.Trim = "", "", hdntxtaddSCRDial.Value.Trim.Replace("'", "''"))
            Spectacle.EEC_DIALPMTADDOS = IIf(hdntxtaddSCLDial.Value.Trim = "", "", hdntxtaddSCLDial.Value.Trim.Replace("'", "''"))


            Spectacle.EEC_DIALACCODSPH = IIf(hdntxtsphPmtRDial.Value.Trim = "", "", hdntxtsphPmtRDial.Value.Trim.Replace("'", "''"))
            Spectacle.EEC_DIALACCOSSPH = IIf(hdntxtsphPmtLDial.Value.Trim = "", "", hdntxtsphPmtLDial.Value.Trim.Replace("'", "''"))
            Spectacle.EEC_DIALACCODCYL = IIf(hdntxtcylPmtRDial.Value.Trim = "", "", hdntxtcylPmtRDial.Value.Trim.Replace("'", "''"))
            Spectacle.EEC_DIALACCOSCYL = IIf(hdntxtcylPmtLDial.Value.Trim = "", "", hdntxtcylPmtLDial.Value.Trim.Replace("'", "''"))
            Spectacle.EEC_DIALACCODAxis = IIf(txtaxisAccRDial.Value.Trim = "", "", txtaxisAccRDial.Value.Trim.Replace("'", "''"))
            Spectacle.EEC_DIALACCOSAxis = IIf(txtaxisAccLDial.Value.Trim = "", "", txtaxisAccLDial.Value.Trim.Replace("'", "''"))
            Spectacle.EEC_DIALACCADDOD = IIf(hdntxtaddPMTRDial.Value.Trim = "", "", hdntxtaddPMTRDial.Value.Trim.Replace("'", "''"))
            Spectacle.EEC_DIALACCADDOS = IIf(hdntxtaddPMTLDial.Value.Trim = "", "", hdntxtaddPMTLDial.Value.Trim.Replace("'", "''"))


            ' The dilated-exam lists use the same "Select"-to-empty rule as the undilated ones.
            Spectacle.EEC_DIALSubjODSel = IIf(ddlvisionSCRDial.SelectedItem.Text = "Select", "", ddlvisionSCRDial.SelectedItem.Text)
            Spectacle.EEC_DIALSubjOSsel = IIf(ddlvisionSCLDial.SelectedItem.Text = "Select", "", ddlvisionSCLDial.SelectedItem.Text)
            Spectacle.EEC_DIALSubjADDODSel = IIf(ddladdSCRDial.SelectedItem.Text = "Select", "", ddladdSCRDial.SelectedItem.Text)
            Spectacle.EEC_DIALSubjADDOSSel = IIf(ddladdSCLDial.SelectedItem.Text = "Select", "", ddladdSCLDial.SelectedItem.Text)

            Spectacle.EEC_DIALPMTODsel = IIf(ddlvisionPmtRDial.SelectedItem.Text = "Select", "", ddlvisionPmtRDial.SelectedItem.Text)
            Spectacle.EEC_DIALPMTOSsel = IIf(ddlvisionPmtLDial.SelectedItem.Text = "Select", "", ddlvisionPmtLDial.SelectedItem.Text)
            Spectacle.EEC_DIALPMTADDODsel = IIf(ddladdPMTRDial.SelectedItem.Text = "Select", "", ddladdPMTRDial.SelectedItem.Text)
            Spectacle.EEC_DIALPMTADDOSsel = IIf(ddladdPMTLDial.SelectedItem.Text = "Select", "", ddladdPMTLDial.SelectedItem.Text)

            Spectacle.EEC_DIALACCODsel = IIf(ddlvisionAccRDial.SelectedItem.Text = "Select", "", ddlvisionAccRDial.SelectedItem.Text)
            Spectacle.EEC_DIALACCOSsel = IIf(ddlvisionAccLDial.SelectedItem.Text = "Select", "", ddlvisionAccLDial.SelectedItem.Text)
            Spectacle.EEC_DIALACCADDODsel = IIf(ddladdAccRDial.SelectedItem.Text = "Select", "", ddladdAccRDial.SelectedItem.Text)
            Spectacle.EEC_DIALACCADDOSsel = IIf(ddladdAccLDial.SelectedItem.Text = "Select", "", ddladdAccLDial.SelectedItem.Text)

            ' The six unaided dilated readings run right eye first, then left, each drawn from its
            ' own list.
            Spectacle.EEC_DIALODDV = IIf(ddlvisionunaidedsphRDial.SelectedItem.Text = "Select", "", ddlvisionunaidedsphRDial.SelectedItem.Text)
            Spectacle.EEC_DIALODNV = IIf(ddlvisionunaidedcylRDial.SelectedItem.Text = "Select", "", ddlvisionunaidedcylRDial.SelectedItem.Text)
            Spectacle.EEC_DIALODsel = IIf(ddlvisionunaidedPHRDial.SelectedItem.Text = "Select", "", ddlvisionunaidedPHRDial.SelectedItem.Text)
            Spectacle.EEC_DIALOSDV = IIf(ddlvisionunaidedsphLDial.SelectedItem.Text = "Select", "", ddlvisionunaidedsphLDial.SelectedItem.Text)
            Spectacle.EEC_DIALOSNV = IIf(ddlvisionunaidedcylLDial.SelectedItem.Text = "Select", "", ddlvisionunaidedcylLDial.SelectedItem.Text)
            Spectacle.EEC_DIALOSsel = IIf(ddlvisionunaidedPHLDial.SelectedItem.Text = "Select", "", ddlvisionunaidedPHLDial.SelectedItem.Text)

            Spectacle.EEC_DIALService = IIf(txtserviceDial.Value.Trim = "", "", txtserviceDial.Value.Trim.Replace("'", "''"))
            Spectacle.EEC_DIALcomment = IIf(txtadviceDial.Value.Trim = "", "", txtadviceDial.Value.Trim.Replace("'", "''"))

            ' The dilated autorefraction values follow the trim and quote-doubling rule.
            Spectacle.EEC_DialArmSphOD = IIf(hdnDialArmSphOD.Value.Trim = "", "", hdnDialArmSphOD.Value.Trim.Replace("'", "''"))
            Spectacle.EEC_DialArmCylOD = IIf(hdnDialArmCylOD.Value.Trim = "", "", hdnDialArmCylOD.Value.Trim.Replace("'", "''"))
            Spectacle.EEC_DialArmSphOS = IIf(hdnDialArmSphOS.Value.Trim = "", "", hdnDialArmSphOS.Value.Trim.Replace("'", "''"))
            Spectacle.EEC_DialArmCylOS = IIf(hdnDialArmCylOS.Value.Trim = "", "", hdnDialArmCylOS.Value.Trim.Replace("'", "''"))
            Spectacle.EEC_DialArmAxisOD = IIf(txtDialArmAxisOD.Value.Trim = "", "", txtDialArmAxisOD.Value.Trim.Replace("'", "''"))
            Spectacle.EEC_DialArmAxisOS = IIf(txtDialArmAxisOS.Value.Trim = "", "", txtDialArmAxisOS.Value.Trim.Replace("'", "''"))

            ' Val reads the leading number in the text and gives zero when there is none, so
            ' "12.5" becomes 12.5, "12a" becomes 12 and an empty box becomes 0. These fields store
            ' zero, never blank, for missing input.
            Spectacle.EEN_SCHIOTZRE = Val(txtSchRE.Value)
            Spectacle.EEN_SCHIOTZLE = Val(txtSchLE.Value)
            ' Select values are stored as sent, without trimming or quote doubling.
            Spectacle.EEN_DUCTRE = SelcDuctRE.Value
            Spectacle.EEN_DUCTLE = SelcDuctLE.Value
            Spectacle.EEN_CCTRE = Val(txtCctRE.Value)
            Spectacle.EEN_CCTLE = Val(txtCctLE.Value)
            Spectacle.EEN_ACONST = Val(txtAConstPointVal.Value)
            Spectacle.EEN_VRE = Val(txtREV.Value)
            Spectacle.EEN_VLE = Val(txtLEV.Value)
            Spectacle.EEN_HRE = Val(txtREH.Value)
            Spectacle.EEN_HLE = Val(txtLEH.Value)
            Spectacle.EEN_AXILENGTHRE = Val(txtALRE.Value)
            Spectacle.EEN_AXILENGTHLE = Val(txtALLE.Value)
            ' These text fields skip the empty check. Trimming an empty value still gives an empty
            ' string, and apostrophes are doubled.
            Spectacle.EEC_PCIOLPRE = txtPIOLPRE.Value.Trim.Replace("'", "''")
            Spectacle.EEC_PCIOLPLE = txtPIOLPLE.Value.Trim.Replace("'", "''")
            Spectacle.EEC_ACIOLPRE = txtAIolPRE.Value.Trim.Replace("'", "''")
            Spectacle.EEC_ACIOLPLE = txtAIolPLE.Value.Trim.Replace("'", "''")
            Spectacle.EEC_ACONSTRE = txtAConst.Value.Trim.Replace("'", "''")
            Spectacle.EEN_IOLPOWER = Val(txtIolPower.Value)
            Spectacle.EEN_COLORVISIONRE = SelColorVRE.Value
            Spectacle.EEN_COLORVISIONLE = SelColorVLE.Value
            Spectacle.EEC_AConstplus = txtAConstplus.Value.Trim.Replace("'", "''")
            Spectacle.EEN_SchimerTestOD = Val(txtSchimerTestOD.Value)
            Spectacle.EEN_SchimerTestOS = Val(txtSchimerTestOS.Value)
            Spectacle.EEC_ConealSensOD = txtConealSensOD.Value.Trim.Replace("'", "''")
            Spectacle.EEC_ConealSensOS = txtConealSensOS.Value.Trim.Replace("'", "''")
            Spectacle.EEC_TonoOM = txtTonoOM.Value.Trim.Replace("'", "''")

            Spectacle.EEC_TonoCT = txtTonoCT.Value.Trim.Replace("'", "''")

            Spectacle.EEN_TonoNPC = Val(txtTonoNPC.Value)
            Spectacle.EEN_TonoNPL = Val(txtTonoNPL.Value)
            Spectacle.EEC_TonoComments = txtTonoComments.Value.Trim.Replace("'", "''")
            Spectacle.EEC_ContraSensOD = txtContraSensOD.Value.Trim.Replace("'", "''")
            Spectacle.EEC_ContraSensOS = txtContraSensOS.Value.Trim.Replace("'", "''")
            Spectacle.EEC_ConfrontOD = txtConfrontOD.Value.Trim.Replace("'", "''")
            Spectacle.EEC_ConfrontOS = txtConfrontOS.Value.Trim.Replace("'", "''")
            ' The segment, lens, movement, fundus, ophthalmoscopy and gonioscopy notes are not
            ' trimmed. Leading and trailing spaces and line breaks are kept; only apostrophes are
            ' doubled.
            Spectacle.EEC_LANTESEGMENT = txtAntSegmentL.Value.Replace("'", "''")
            Spectacle.EEC_RANTESEGMENT = txtAntSegmentR.Value.Replace("'", "''")
            Spectacle.EEC_LEFTLENS = txtLensL.Value.Replace("'", "''")
            Spectacle.EEC_RIGHTLENS = txtLensR.Value.Replace("'", "''")
            Spectacle.EEC_LEXTRAOCMOVEMENT = txtOcularMoveL.Value.Replace("'", "''")
            Spectacle.EEC_REXTRAOCMOVEMENT = txtOcularMoveR.Value.Replace("'", "''")
            Spectacle.EEC_LFUNEXAMDILATED = txtFudasDilatedL.Value.Replace("'", "''")
            Spectacle.EEC_RFUNEXAMDILATED = txtFundasDilatedR.Value.Replace("'", "''")
            Spectacle.EEC_LFUNEXAMUNDILATED = txtFudasUnDilatedL.Value.Replace("'", "''")
            Spectacle.EEC_RFUNEXAMUNDILATED = txtFundasUnDilatedR.Value.Replace("'", "''")
            Spectacle.EEC_LINDIRCTOPH = txtOphthalmologyL.Value.Replace("'", "''")
            Spectacle.EEC_RINDIRCTOPH = txtOphthalmologyR.Value.Replace("'", "''")
            Spectacle.EEC_LGONIOSCOPY = txtGonioscopyL.Value.Replace("'", "''")
            Spectacle.EEC_RGONIOSCOPY = txtGonioscopyR.Value.Replace("'", "''")


            ' An empty hidMode means no record exists yet on this page, so Create is called. Any
            ' other value updates the record identified by hidEyeCode.
            If hidMode.Value = "" Then

                ' A "CD" create passes the entry source through. On success it jumps to the shared
                ' success tail and skips the consultation follow-up that outpatient entries get.
                If Request("EntryFrom") = "CD" Then
                    If objSpectacleBLL.Create(Spectacle, objopconsult, "eye", Request("EntryFrom"), "", objIpConsult) = True Then
                        hdnChanged.Value = "N"
                        ' Setting "E" turns the next save on this page into an update instead of a
                        ' second create.
                        hidMode.Value = "E"
                        GoTo glbl
                    End If

                Else
                    ' A non-"CD" create passes an empty entry source.
                    If objSpectacleBLL.Create(Spectacle, objopconsult, "eye", "", "", objIpConsult) = True Then
                        hdnChanged.Value = "N"
                        hidMode.Value = "E"

                        ' Inside this branch the entry source is never "CD", so the test always
                        ' holds.
                        If Request("EntryFrom") <> "CD" Then
                            objopconsult.DoctorCode = Request("DoCode")
                            objopconsult.VisitSlNo = Request("VisitNo")
                            objopconsult.PatientNo = Request("pt_no")
                            objopconsult.UserCode = Session("UserCode")
                            If Request("OPIP") = "OP" Then
                                ' After the record is created, the outpatient consultation is
                                ' fetched again. An OpnKey of 0 means none was found, so one is
                                ' built from the request and saved. The inpatient path does
                                ' nothing further.
                                objopconsult = objopconsultBLL.GetOpConsultation(objopconsult.VisitSlNo, objopconsult.PatientNo, objopconsult.DoctorCode, "N")
                                If objopconsult.OpnKey = 0 Then

                                    ' If the visit date fails to parse here, the exam record has
                                    ' already been created, yet the method still reports failure
                                    ' and returns False.
                                    If objGenFun.ConvertToDate(Request("VisitDate"), dtVisitDate, "dd/MM/yyyy") = False Then Throw New Exception("Invalid Visit Date")

                                    objopconsult.VisitDate = dtVisitDate
                                    objopconsult.DoctorCode = Request("DoCode")
                                    objopconsult.VisitSlNo = Request("VisitNo")
                                    objopconsult.PatientNo = Request("pt_no")
                                    objopconsult.UserCode = Session("UserCode")

                                    objopconsultBLL.Save(objopconsult)
                                End If

                            End If
                        End If
' This tail is shared with the "CD" create path. It clears the change flag and queues the client
' success and next-page calls.
glbl:
                        hdnChanged.Value = "N"
                        RunScript("ShowSuccess();NextPage();")
                        Save = True
                        Exit Function
                    End If
                End If
            Else
                ' The update targets the code in hidEyeCode, or 0 when it is empty. Text that is
                ' not a number makes Convert.ToInt32 throw, which ends in the failure path.
                Spectacle.eye_code = If(hidEyeCode.Value <> "", Convert.ToInt32(hidEyeCode.Value), 0)
                If Request("EntryFrom") = "CD" Then
                    If objSpectacleBLL.SaveEye(Spectacle, objopconsult, "", Request("EntryFrom")) = True Then
                        ' After a successful update the vision data is filled again, which the
                        ' create paths do not do.
                        fillvision()
                        hdnChanged.Value = "N"
                        RunScript("ShowSuccess();NextPage();")
                        Save = True
                        Exit Function
                    End If
                Else
                    If objSpectacleBLL.SaveEye(Spectacle, objopconsult, "", "") = True Then
                        fillvision()
                        hdnChanged.Value = "N"
                        RunScript("ShowSuccess();NextPage();")
                        Save = True
                        Exit Function
                    End If
                End If

            End If
            ' Reached only when Create or SaveEye returned False. Throwing sends that case through
            ' the same logging and error display as a real exception.
            Throw New Exception("Spectacle Prescription not saved")
        Catch ex As Exception
            ' The log entry records the method name, the message and the raw request URL.
            objGenFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & _
                                    " Exception Path : " & HttpContext.Current.Request.RawUrl, ex, "", "")
            RunScript("ShowError('Error','Failed to Save Spectacle Prescription.');")
            Save = False

        Finally
            ' Finally also runs when a success branch leaves through Exit Function, so the save
            ' button is re-enabled on every outcome.
            RunScript("$('#btSave').removeAttr('disabled');")
        End Try
    End Function
#End Region
End Class
