' Fills this page's eye examination form from one stored examination row. LoadData builds a filter
' from request values and hidden fields, fetches a table through the spectacle business object,
' and copies the non-null columns of the first row into dropdowns, text inputs and hidden fields
' for both eyes, including a separate Dial set. Hidden fields carry state between posts:
' hdnPrevEyecode picks a specific record once and is then cleared, hidMode and hidEyeCode record
' the loaded row, and hdnChanged is reset only after every field has been copied. Any failure is
' shown to the user and logged, not rethrown.
Imports System.Data.SqlClient
Imports System.Data
Imports System.IO
Imports CylazaFx40.Mediware.CAS.Core
Imports CylazaFx40.Mediware.CAS.Domain
Imports CylazaFx40.Mediware.CAS.Core.EMR.master
Imports System.Reflection

Partial Public Class EMR_EyeExamWithRights
    Inherits System.Web.UI.Page

#Region " Spectacle Prescription"
    ''' <summary>
    ''' Takes no arguments and returns nothing. Its inputs are the request values OPIP, VisitNo,
    ''' pt_no, DoCode, IPno, Admitdate, CvSlno and TrSlno plus hdnPrevEyecode, and its output is the
    ''' state of the page controls. When no row matches, no control is touched, so hidMode,
    ''' hidEyeCode and hdnChanged keep whatever they held before the call.
    ''' </summary>
    Sub LoadData()
        Dim objBLL As New Cylaza.Mediware.CAS.Domain.SpectacleBLL
        Dim objOpConDTO As New Cylaza.Mediware.CAS.Core.OpConsultDto
        Dim objOpConBLL As New Cylaza.Mediware.CAS.Domain.OpConsultBLL
        ' Starts as an empty table so the row count check below is always well defined. Each
        ' branch replaces it with the table returned by GetEyeExamination.
        Dim dt As DataTable = New DataTable
        Dim objIpConDTO As New Cylaza.Mediware.CAS.Core.IPConsultDto
        Dim objIpConBLL As New Cylaza.Mediware.CAS.Domain.IPConsultBLL
        ' Receives the admission date parsed by ConvertToDate. It is read only in the inpatient
        ' branch that has no previous eye code.
        Dim validDate As DateTime

        ' One Try covers the three lookups and every control assignment. An exception at any point
        ' stops the copying where it happened: controls already set keep their new values, and the
        ' ones after it stay as they were.
        Try
            '-----------Spectacle  Prescription for OP--------------------
            If Request("OPIP") = "OP" Then
                ' Outpatient lookup by visit, patient and doctor. Each request value is placed
                ' inside a single-quoted literal after every apostrophe is doubled, so a value
                ' such as AB'C is sent as 'AB''C' and stays one literal instead of closing the
                ' string early.
                dt = objBLL.GetEyeExamination("VSC_SLNO='" & Replace(Request("VisitNo"), "'", "''") & "' AND PT_NO='" & Replace(Request("pt_no"), "'", "''") & "' AND eye_examination.DO_CODE='" & Replace(Request("DoCode"), "'", "''") & "'", "")
            ElseIf Val(hdnPrevEyecode.Value) > 0 Then
                ' Reached for any request other than OP when hdnPrevEyecode holds a number above
                ' zero. Val reads only the leading numeric part, so "" and "abc" give 0 and skip
                ' this branch, while "37" or "37x" give 37 and select EYE_CODE=37 among the
                ' inpatient rows for that IP number.
                dt = objBLL.GetEyeExamination("EYE_CODE=" & Val(hdnPrevEyecode.Value) & " and PAT_TYPE='I' and IP_NO='" & Replace(Request("IPno"), "'", "''") & "'", "")
                ' Clearing the hidden field makes the explicit eye code a one-time choice. The
                ' next call falls through to the admission-based lookup unless something sets the
                ' field again.
                hdnPrevEyecode.Value = ""
            Else
                ' The admission date must match the dd/MM/yyyy pattern, day first. A month-first
                ' value such as 01/13 followed by a year fails, because 13 is read as the month.
                If Not objGenFun.ConvertToDate(Request("Admitdate"), validDate, "dd/MM/yyyy") Then
                    ' The exception is caught by this method's own handler, so an unparseable date
                    ' ends in the generic load error message and a log entry rather than an
                    ' unhandled page error.
                    Throw New Exception("Invalid Admit Date")
                End If
                ' Finds the inpatient consultation from the IP number, patient number, doctor
                ' code, parsed admission date and the CvSlno and TrSlno values. Only its OpnKey is
                ' used afterwards. If the lookup yields no object, reading OpnKey throws and the
                ' handler below reports it.
                objIpConDTO = objIpConBLL.GetIPConsultation(Request("IPno"), Request("pt_no"), Request("DoCode"), validDate, Request("CvSlno"), Request("TrSlno"), DateTime.MinValue)
                ' OpnKey is appended without quotes, so the filter compares it as a number. The IP
                ' number is quoted and has its apostrophes doubled, the same way as in the
                ' outpatient branch.
                dt = objBLL.GetEyeExamination("OPN_KEY=" & objIpConDTO.OpnKey & " and PAT_TYPE='I' and IP_NO='" & Replace(Request("IPno"), "'", "''") & "'", "")
            End If


            ' Only the first row is read. If the filter matches several rows the rest are ignored,
            ' and with zero rows the whole copy, including the mode and change flags, is skipped.
            If dt.Rows.Count > 0 Then
                ' "E" is written before any field is copied, so even a load that fails partway
                ' leaves the page in this mode.
                hidMode.Value = "E"

                ' Every field below follows one pattern: a DBNull column leaves its control
                ' untouched, otherwise the value is assigned through an implicit conversion to the
                ' control's string property. If a named column is absent from the returned table,
                ' the DataRow indexer throws and the rest of the copy stops.
                If Not IsDBNull(dt.Rows(0)("eec_covertestleft")) Then
                    ' Dropdowns are set through SelectedValue, so the stored text must equal the
                    ' value of an item already in the list. Otherwise ASP.NET raises an exception
                    ' and the handler below takes over.
                    ddlcovertestL.SelectedValue = dt.Rows(0)("eec_covertestleft")
                End If

                If Not IsDBNull(dt.Rows(0)("eye_code")) Then
                    ' Keeps the key of the loaded row in a hidden field so it survives the round
                    ' trip to the browser together with hidMode.
                    hidEyeCode.Value = dt.Rows(0)("eye_code")
                End If


                If Not IsDBNull(dt.Rows(0)("eec_covertestright")) Then
                    ddlcovertestR.SelectedValue = dt.Rows(0)("eec_covertestright")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_occumoveleft")) Then
                    ddlocularmoveL.SelectedValue = dt.Rows(0)("eec_occumoveleft")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_occumoveright")) Then
                    ddlocularmoveR.SelectedValue = dt.Rows(0)("eec_occumoveright")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_pupreactionleft")) Then
                    ddlpupilreactionL.SelectedValue = dt.Rows(0)("eec_pupreactionleft")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_pupreactionright")) Then
                    ddlpupilReactionR.SelectedValue = dt.Rows(0)("eec_pupreactionright")
                End If
                '--------------ARM ---------------

                If Not IsDBNull(dt.Rows(0)("eec_armodsph")) Then
                    ' In the refraction groups, sphere and cylinder go into hdn-prefixed hidden
                    ' fields while the axis goes straight into a txt input. Columns containing od
                    ' fill the controls ending in R, and os columns fill those ending in L.
                    hdntxtarmSphR.Value = dt.Rows(0)("eec_armodsph")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_armodcyl")) Then
                    hdntxtcylarmR.Value = dt.Rows(0)("eec_armodcyl")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_armodaxis")) Then
                    ' The axis is written to the visible input as stored, with no formatting. A
                    ' numeric column is turned into text by the implicit conversion, so 90 shows
                    ' as "90".
                    txtaxisarmR.Value = dt.Rows(0)("eec_armodaxis")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_armossph")) Then
                    hdntxtspharmL.Value = dt.Rows(0)("eec_armossph")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_armoscyl")) Then
                    hdntxtcylarmL.Value = dt.Rows(0)("eec_armoscyl")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_armosaxis")) Then
                    txtaxisarmL.Value = dt.Rows(0)("eec_armosaxis")
                End If
                '-----------------PACHIMETRY---------------

                If Not IsDBNull(dt.Rows(0)("eec_pgpodsph")) Then
                    hdntxtsphPowerR.Value = dt.Rows(0)("eec_pgpodsph")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_pgpodcyl")) Then
                    hdntxtcylpowerR.Value = dt.Rows(0)("eec_pgpodcyl")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_pgpodaxis")) Then
                    txtaxispowerR.Value = dt.Rows(0)("eec_pgpodaxis")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_pgpod4")) Then
                    ' Columns ending in 4 here, and later the bare od and os columns of each
                    ' group, are selections and go to dropdowns rather than text fields.
                    ddlvisionpowerR.SelectedValue = dt.Rows(0)("eec_pgpod4")
                End If


                If Not IsDBNull(dt.Rows(0)("eec_pgpossph")) Then
                    hdntxtsphpowerL.Value = dt.Rows(0)("eec_pgpossph")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_pgposcyl")) Then
                    hdntxtcylpowerL.Value = dt.Rows(0)("eec_pgposcyl")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_pgposaxis")) Then
                    txtaxispowerL.Value = dt.Rows(0)("eec_pgposaxis")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_pgpos4")) Then
                    ddlvisionpowerL.SelectedValue = dt.Rows(0)("eec_pgpos4")
                End If

                '----------------VISION UNAIDED---------------

                If Not IsDBNull(dt.Rows(0)("eec_uavod1")) Then
                    ' The unaided group is all dropdowns: two selections per eye plus a separate
                    ' ph column per eye.
                    ddlvisionunaidedsphR.SelectedValue = dt.Rows(0)("eec_uavod1")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_uavod2")) Then
                    ddlvisionunaidedcylR.SelectedValue = dt.Rows(0)("eec_uavod2")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_uavos1")) Then
                    ddlvisionunaidedsphL.SelectedValue = dt.Rows(0)("eec_uavos1")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_uavos2")) Then
                    ddlvisionunaidedcylL.SelectedValue = dt.Rows(0)("eec_uavos2")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_phod")) Then
                    ddlvisionunaidedPHR.SelectedValue = dt.Rows(0)("eec_phod")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_phos")) Then
                    ddlvisionunaidedPHL.SelectedValue = dt.Rows(0)("eec_phos")
                End If

                '----------------Subjective Correction--------
                If Not IsDBNull(dt.Rows(0)("eec_subcorrectionodsph")) Then
                    ' Repeats the per-eye set of sphere, cylinder and axis plus one dropdown
                    ' selection. The PMT and accommodation groups that follow use the same layout.
                    hdntxtsphSCR.Value = dt.Rows(0)("eec_subcorrectionodsph")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_subcorrectionodcyl")) Then
                    hdntxtcylSCR.Value = dt.Rows(0)("eec_subcorrectionodcyl")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_subcorrectionodaxis")) Then
                    txtaxisSCR.Value = dt.Rows(0)("eec_subcorrectionodaxis")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_subcorrectionod")) Then
                    ddlvisionSCR.SelectedValue = dt.Rows(0)("eec_subcorrectionod")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_subcorrectionossph")) Then
                    hdntxtsphSCL.Value = dt.Rows(0)("eec_subcorrectionossph")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_subcorrectionoscyl")) Then
                    hdntxtcylSCL.Value = dt.Rows(0)("eec_subcorrectionoscyl")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_subcorrectionosaxis")) Then
                    txtaxisSCL.Value = dt.Rows(0)("eec_subcorrectionosaxis")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_subcorrectionos")) Then
                    ddlvisionSCL.SelectedValue = dt.Rows(0)("eec_subcorrectionos")
                End If

                '--------------PMT----------------

                If Not IsDBNull(dt.Rows(0)("eec_pmtodsph")) Then
                    hdntxtsphPmtR.Value = dt.Rows(0)("eec_pmtodsph")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_pmtodcyl")) Then
                    hdntxtcylPmtR.Value = dt.Rows(0)("eec_pmtodcyl")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_pmtodaxis")) Then
                    txtaxisPmtR.Value = dt.Rows(0)("eec_pmtodaxis")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_pmtod")) Then
                    ddlvisionPmtR.SelectedValue = dt.Rows(0)("eec_pmtod")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_pmtossph")) Then
                    hdntxtsphPmtL.Value = dt.Rows(0)("eec_pmtossph")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_pmtoscyl")) Then
                    hdntxtcylPmtL.Value = dt.Rows(0)("eec_pmtoscyl")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_pmtosaxis")) Then
                    txtaxisPmtL.Value = dt.Rows(0)("eec_pmtosaxis")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_pmtos")) Then
                    ddlvisionPmtL.SelectedValue = dt.Rows(0)("eec_pmtos")
                End If

                '-----------RETINOSCOPY-------------


                If Not IsDBNull(dt.Rows(0)("eec_retinoscopyodv")) Then
                    ' Retinoscopy keeps two values per eye, from the v and h columns, both in
                    ' hidden fields. This group has no axis and no dropdown.
                    hdntxtRetinoRV.Value = dt.Rows(0)("eec_retinoscopyodv")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_retinoscopyodh")) Then
                    hdntxtRetinoRH.Value = dt.Rows(0)("eec_retinoscopyodh")
                End If


                If Not IsDBNull(dt.Rows(0)("eec_retinoscopyosv")) Then
                    hdntxtRetinoLV.Value = dt.Rows(0)("eec_retinoscopyosv")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_retinoscopyosh")) Then
                    hdntxtRetinoLH.Value = dt.Rows(0)("eec_retinoscopyosh")
                End If
                '-----------ACCOMMODATION------

                If Not IsDBNull(dt.Rows(0)("eec_accodsph")) Then
                    hdntxtsphAccR.Value = dt.Rows(0)("eec_accodsph")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_accodcyl")) Then
                    hdntxtcylAccR.Value = dt.Rows(0)("eec_accodcyl")
                End If


                If Not IsDBNull(dt.Rows(0)("eec_accodaxis")) Then
                    txtaxisAccR.Value = dt.Rows(0)("eec_accodaxis")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_accod")) Then
                    ddlvisionAccR.SelectedValue = dt.Rows(0)("eec_accod")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_accossph")) Then
                    hdntxtsphAccL.Value = dt.Rows(0)("eec_accossph")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_accoscyl")) Then
                    hdntxtcylAccL.Value = dt.Rows(0)("eec_accoscyl")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_accosaxis")) Then
                    txtaxisAccL.Value = dt.Rows(0)("eec_accosaxis")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_accos")) Then
                    ddlvisionAccL.SelectedValue = dt.Rows(0)("eec_accos")
                End If

                '----------PUPILARY GRAFFING AXIS----------

                If Not IsDBNull(dt.Rows(0)("eec_pgduration1")) Then
                    txtpgduration.Value = dt.Rows(0)("eec_pgduration1")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_pgduration2")) Then
                    ' ddlPgduration is assigned through Value, not SelectedValue, so it is a
                    ' different control type from the SelectedValue dropdowns. The same holds for
                    ' ddlNCTR, ddlATR and their left-eye partners below.
                    ddlPgduration.Value = dt.Rows(0)("eec_pgduration2")
                End If


                If Not IsDBNull(dt.Rows(0)("eec_pgpaddod1")) Then
                    ' The addition columns come in pairs per eye: the column ending in 1 fills a
                    ' hidden field and the one ending in 2 a dropdown selection.
                    hdntxtaddPGPR.Value = dt.Rows(0)("eec_pgpaddod1")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_pgpaddod2")) Then
                    ddladdPGPR.SelectedValue = dt.Rows(0)("eec_pgpaddod2")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_pgpaddos1")) Then
                    hdntxtaddPGPL.Value = dt.Rows(0)("eec_pgpaddos1")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_pgpaddos2")) Then
                    ddladdPGPL.SelectedValue = dt.Rows(0)("eec_pgpaddos2")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_drugdialation")) Then
                    ' Free text, copied as stored into a text input.
                    txtdrugfordilation.Value = dt.Rows(0)("eec_drugdialation")
                End If

                '-----------ADDITION--------------------

                '--------------Subjective Correction----------

                If Not IsDBNull(dt.Rows(0)("eec_subcorrectionaddod1")) Then
                    ' Same pairing as the addition block above: value column to a hidden field,
                    ' selection column to a dropdown, right eye first and then left.
                    hdntxtaddSCR.Value = dt.Rows(0)("eec_subcorrectionaddod1")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_subcorrectionaddod2")) Then
                    ddladdSCR.SelectedValue = dt.Rows(0)("eec_subcorrectionaddod2")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_subcorrectionaddos1")) Then
                    hdntxtaddSCL.Value = dt.Rows(0)("eec_subcorrectionaddos1")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_subcorrectionaddos2")) Then
                    ddladdSCL.SelectedValue = dt.Rows(0)("eec_subcorrectionaddos2")
                End If

                '-------------PMT--------------------
                If Not IsDBNull(dt.Rows(0)("eec_pmtaddod1")) Then
                    hdntxtaddPMTR.Value = dt.Rows(0)("eec_pmtaddod1")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_pmtaddod2")) Then
                    ddladdPMTR.SelectedValue = dt.Rows(0)("eec_pmtaddod2")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_pmtaddos1")) Then
                    hdntxtaddPMTL.Value = dt.Rows(0)("eec_pmtaddos1")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_pmtaddos2")) Then
                    ddladdPMTL.SelectedValue = dt.Rows(0)("eec_pmtaddos2")
                End If


                '---------------ACCOMMODATION AT NEAR------------
                If Not IsDBNull(dt.Rows(0)("eec_accaddod1")) Then
                    hdntxtaddAccR.Value = dt.Rows(0)("eec_accaddod1")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_accaddod2")) Then
                    ddladdAccR.SelectedValue = dt.Rows(0)("eec_accaddod2")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_accaddos1")) Then
                    hdntxtaddAccL.Value = dt.Rows(0)("eec_accaddos1")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_accaddos2")) Then
                    ddladdAccL.SelectedValue = dt.Rows(0)("eec_accaddos2")
                End If

                '-----------------INTRA OCULAR PRESSURE----------------

                '------------NCT--------------
                If Not IsDBNull(dt.Rows(0)("eec_iopnctod1")) Then
                    ' NCT and A/T readings: columns ending in 1 go to text inputs and those ending
                    ' in 2 to controls set through Value.
                    txtNCTR.Value = dt.Rows(0)("eec_iopnctod1")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_iopnctod2")) Then
                    ddlNCTR.Value = dt.Rows(0)("eec_iopnctod2")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_iopnctos1")) Then
                    txtNCTL.Value = dt.Rows(0)("eec_iopnctos1")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_iopnctos2")) Then
                    ddlNCTL.Value = dt.Rows(0)("eec_iopnctos2")
                End If

                '------------A/T-----------------
                If Not IsDBNull(dt.Rows(0)("eec_iopatod1")) Then
                    txtATR.Value = dt.Rows(0)("eec_iopatod1")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_iopatod2")) Then
                    ddlATR.Value = dt.Rows(0)("eec_iopatod2")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_iopatos1")) Then
                    txtATL.Value = dt.Rows(0)("eec_iopatos1")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_iopatos2")) Then
                    ddlATL.Value = dt.Rows(0)("eec_iopatos2")
                End If
                '---------FOOTER---------
                If Not IsDBNull(dt.Rows(0)("eec_service")) Then
                    ' The footer text fields take any non-null value, including an empty string.
                    txtservice.Value = dt.Rows(0)("eec_service")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_comment")) Then
                    txtadvice.Value = dt.Rows(0)("eec_comment")
                End If

                ' Numeric columns in this part use a second test: a stored 0 is treated like a
                ' missing value and leaves the input blank, so 0 never appears on screen. For
                ' example, 0 leaves txtSchRE empty, while 15 writes "15". AndAlso keeps the
                ' late-bound comparison with 0 from running on DBNull.
                If Not IsDBNull(dt.Rows(0)("EEN_SCHIOTZRE")) AndAlso Not dt.Rows(0)("EEN_SCHIOTZRE") = 0 Then
                    txtSchRE.Value = dt.Rows(0)("EEN_SCHIOTZRE")
                End If

                If Not IsDBNull(dt.Rows(0)("EEN_SCHIOTZLE")) AndAlso Not dt.Rows(0)("EEN_SCHIOTZLE") = 0 Then
                    txtSchLE.Value = dt.Rows(0)("EEN_SCHIOTZLE")
                End If

                If Not IsDBNull(dt.Rows(0)("EEN_DUCTRE")) Then
                    ' The duct selections have no zero test, so any non-null value is written,
                    ' including 0.
                    SelcDuctRE.Value = dt.Rows(0)("EEN_DUCTRE")
                End If

                If Not IsDBNull(dt.Rows(0)("EEN_DUCTLE")) Then
                    SelcDuctLE.Value = dt.Rows(0)("EEN_DUCTLE")
                End If

                If Not IsDBNull(dt.Rows(0)("EEN_CCTRE")) AndAlso Not dt.Rows(0)("EEN_CCTRE") = 0 Then
                    txtCctRE.Value = dt.Rows(0)("EEN_CCTRE")
                End If

                If Not IsDBNull(dt.Rows(0)("EEN_CCTLE")) AndAlso Not dt.Rows(0)("EEN_CCTLE") = 0 Then
                    txtCctLE.Value = dt.Rows(0)("EEN_CCTLE")
                End If

                If Not IsDBNull(dt.Rows(0)("EEN_ACONST")) AndAlso Not dt.Rows(0)("EEN_ACONST") = 0 Then
                    ' The A-constant is read twice: EEN_ACONST, with the zero test, fills
                    ' txtAConstPointVal, while EEC_ACONSTRE further down fills txtAConst without
                    ' it.
                    txtAConstPointVal.Value = dt.Rows(0)("EEN_ACONST")
                End If


                If Not IsDBNull(dt.Rows(0)("EEN_VRE")) AndAlso Not dt.Rows(0)("EEN_VRE") = 0 Then
                    txtREV.Value = dt.Rows(0)("EEN_VRE")
                End If

                If Not IsDBNull(dt.Rows(0)("EEN_VLE")) AndAlso Not dt.Rows(0)("EEN_VLE") = 0 Then
                    txtLEV.Value = dt.Rows(0)("EEN_VLE")
                End If

                If Not IsDBNull(dt.Rows(0)("EEN_HRE")) AndAlso Not dt.Rows(0)("EEN_HRE") = 0 Then
                    txtREH.Value = dt.Rows(0)("EEN_HRE")
                End If

                If Not IsDBNull(dt.Rows(0)("EEN_HLE")) AndAlso Not dt.Rows(0)("EEN_HLE") = 0 Then
                    txtLEH.Value = dt.Rows(0)("EEN_HLE")
                End If

                If Not IsDBNull(dt.Rows(0)("EEN_AXILENGTHRE")) AndAlso Not dt.Rows(0)("EEN_AXILENGTHRE") = 0 Then
                    txtALRE.Value = dt.Rows(0)("EEN_AXILENGTHRE")
                End If

                If Not IsDBNull(dt.Rows(0)("EEN_AXILENGTHLE")) AndAlso Not dt.Rows(0)("EEN_AXILENGTHLE") = 0 Then
                    txtALLE.Value = dt.Rows(0)("EEN_AXILENGTHLE")
                End If

                If Not IsDBNull(dt.Rows(0)("EEC_PCIOLPRE")) Then
                    ' These EEC_ columns take any non-null value. Only the columns below with an
                    ' explicit comparison against 0 are skipped for zero.
                    txtPIOLPRE.Value = dt.Rows(0)("EEC_PCIOLPRE")
                End If

                If Not IsDBNull(dt.Rows(0)("EEC_PCIOLPLE")) Then
                    txtPIOLPLE.Value = dt.Rows(0)("EEC_PCIOLPLE")
                End If

                If Not IsDBNull(dt.Rows(0)("EEC_ACIOLPRE")) Then
                    txtAIolPRE.Value = dt.Rows(0)("EEC_ACIOLPRE")
                End If

                If Not IsDBNull(dt.Rows(0)("EEC_ACIOLPLE")) Then
                    txtAIolPLE.Value = dt.Rows(0)("EEC_ACIOLPLE")
                End If

                If Not IsDBNull(dt.Rows(0)("EEC_ACONSTRE")) Then
                    txtAConst.Value = dt.Rows(0)("EEC_ACONSTRE")
                End If

                If Not IsDBNull(dt.Rows(0)("EEN_IOLPOWER")) AndAlso Not dt.Rows(0)("EEN_IOLPOWER") = 0 Then
                    ' Zero test again: an IOL power of 0 leaves txtIolPower blank.
                    txtIolPower.Value = dt.Rows(0)("EEN_IOLPOWER")
                End If



                If Not IsDBNull(dt.Rows(0)("EEN_COLORVISIONRE")) Then
                    ' Colour vision selections are set through Value and copied whenever non-null.
                    SelColorVRE.Value = dt.Rows(0)("EEN_COLORVISIONRE")
                End If

                If Not IsDBNull(dt.Rows(0)("EEN_COLORVISIONLE")) Then
                    SelColorVLE.Value = dt.Rows(0)("EEN_COLORVISIONLE")
                End If

                If Not IsDBNull(dt.Rows(0)("EEC_DIALWetretODV")) Then
                    ' The Dial columns fill a second set of controls with the Dial suffix. Only
                    ' these lines fix the pairing, because the control names do not mirror the
                    ' column names. For instance, DIALWetret values go into sph- and cyl-named
                    ' fields, and DIALSubj values into Acc-named ones. When a field is added or
                    ' moved, match column and control here by hand.
                    hdntxtsphpowerR2Dial.Value = dt.Rows(0)("EEC_DIALWetretODV")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALWetretODH")) Then
                    hdntxtsphpowerL2Dial.Value = dt.Rows(0)("EEC_DIALWetretODH")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALWetretOSV")) Then
                    hdntxtcylpowerR2Dial.Value = dt.Rows(0)("EEC_DIALWetretOSV")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALWetretOSH")) Then
                    hdntxtcylpowerL2Dial.Value = dt.Rows(0)("EEC_DIALWetretOSH")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALSubjODSPH")) Then
                    hdntxtsphAccRDial.Value = dt.Rows(0)("EEC_DIALSubjODSPH")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALSubjOSSPH")) Then
                    hdntxtsphAccLDial.Value = dt.Rows(0)("EEC_DIALSubjOSSPH")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALSubjODCYL")) Then
                    hdntxtcylAccRDial.Value = dt.Rows(0)("EEC_DIALSubjODCYL")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALSubjOSCYL")) Then
                    hdntxtcylAccLDial.Value = dt.Rows(0)("EEC_DIALSubjOSCYL")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALSubjODAxis")) Then
                    txtaxisSCRDial.Value = dt.Rows(0)("EEC_DIALSubjODAxis")
                End If

                If Not IsDBNull(dt.Rows(0)("EEC_DIALSubjOSAxis")) Then
                    txtaxisSCLtxtaxisSCL.Value = dt.Rows(0)("EEC_DIALSubjOSAxis")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALSubjADDOD")) Then
                    ' The Dial addition values follow the same hidden-field pattern as the main
                    ' addition block, one per eye.
                    hdntxtaddAccRDial.Value = dt.Rows(0)("EEC_DIALSubjADDOD")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALSubjADDOS")) Then
                    hdntxtaddAccLDial.Value = dt.Rows(0)("EEC_DIALSubjADDOS")
                End If
                '-------------PMT--------------------

                If Not IsDBNull(dt.Rows(0)("EEC_DIALPMTODSPH")) Then
                    ' In this block the DIALPMT columns fill SC-named Dial controls, and further
                    ' down the DIALACC columns fill Pmt-named ones. The section comments follow
                    ' the column names, not the controls.
                    hdntxtsphSCRDial.Value = dt.Rows(0)("EEC_DIALPMTODSPH")
                End If

                If Not IsDBNull(dt.Rows(0)("EEC_DIALPMTOSSPH")) Then
                    hdntxtsphSCLDial.Value = dt.Rows(0)("EEC_DIALPMTOSSPH")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALPMTODCYL")) Then
                    hdntxtcylSCRDial.Value = dt.Rows(0)("EEC_DIALPMTODCYL")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALPMTOSCYL")) Then
                    hdntxtcylSCLDial.Value = dt.Rows(0)("EEC_DIALPMTOSCYL")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALPMTODAxis")) Then
                    txtaxisPmtRDial.Value = dt.Rows(0)("EEC_DIALPMTODAxis")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALPMTOSAxis")) Then
                    txtaxisPmtLDial.Value = dt.Rows(0)("EEC_DIALPMTOSAxis")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALPMTADDOD")) Then
                    hdntxtaddSCRDial.Value = dt.Rows(0)("EEC_DIALPMTADDOD")
                End If

                If Not IsDBNull(dt.Rows(0)("EEC_DIALPMTADDOS")) Then
                    hdntxtaddSCLDial.Value = dt.Rows(0)("EEC_DIALPMTADDOS")
                End If

                '---------------ACCOMMODATION AT NEAR------------
                If Not IsDBNull(dt.Rows(0)("EEC_DIALACCODSPH")) Then
                    hdntxtsphPmtRDial.Value = dt.Rows(0)("EEC_DIALACCODSPH")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALACCOSSPH")) Then
                    hdntxtsphPmtLDial.Value = dt.Rows(0)("EEC_DIALACCOSSPH")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALACCODCYL")) Then
                    hdntxtcylPmtRDial.Value = dt.Rows(0)("EEC_DIALACCODCYL")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALACCOSCYL")) Then
                    hdntxtcylPmtLDial.Value = dt.Rows(0)("EEC_DIALACCOSCYL")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALACCODAxis")) Then
                    txtaxisAccRDial.Value = dt.Rows(0)("EEC_DIALACCODAxis")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALACCOSAxis")) Then
                    txtaxisAccLDial.Value = dt.Rows(0)("EEC_DIALACCOSAxis")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALACCADDOD")) Then
                    hdntxtaddPMTRDial.Value = dt.Rows(0)("EEC_DIALACCADDOD")
                End If

                If Not IsDBNull(dt.Rows(0)("EEC_DIALACCADDOS")) Then
                    hdntxtaddPMTLDial.Value = dt.Rows(0)("EEC_DIALACCADDOS")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALSubjODSel")) Then
                    ' Dial selection columns ending in sel or Sel go to dropdowns through
                    ' SelectedValue, so the stored text must match an existing item, as in the
                    ' main groups.
                    ddlvisionSCRDial.SelectedValue = dt.Rows(0)("EEC_DIALSubjODSel")
                End If

                If Not IsDBNull(dt.Rows(0)("EEC_DIALSubjOSsel")) Then
                    ddlvisionSCLDial.SelectedValue = dt.Rows(0)("EEC_DIALSubjOSsel")
                End If

                If Not IsDBNull(dt.Rows(0)("EEC_DIALSubjADDODSel")) Then
                    ddladdSCRDial.SelectedValue = dt.Rows(0)("EEC_DIALSubjADDODSel")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALSubjADDOSSel")) Then
                    ddladdSCLDial.SelectedValue = dt.Rows(0)("EEC_DIALSubjADDOSSel")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALPMTODsel")) Then
                    ddlvisionPmtRDial.SelectedValue = dt.Rows(0)("EEC_DIALPMTODsel")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALPMTOSsel")) Then
                    ddlvisionPmtLDial.SelectedValue = dt.Rows(0)("EEC_DIALPMTOSsel")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALPMTADDODsel")) Then
                    ddladdPMTRDial.SelectedValue = dt.Rows(0)("EEC_DIALPMTADDODsel")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALPMTADDOSsel")) Then
                    ddladdPMTLDial.SelectedValue = dt.Rows(0)("EEC_DIALPMTADDOSsel")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALACCODsel")) Then
                    ddlvisionAccRDial.SelectedValue = dt.Rows(0)("EEC_DIALACCODsel")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALACCOSsel")) Then
                    ddlvisionAccLDial.SelectedValue = dt.Rows(0)("EEC_DIALACCOSsel")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALACCADDODsel")) Then
                    ddladdAccRDial.SelectedValue = dt.Rows(0)("EEC_DIALACCADDODsel")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALACCADDOSsel")) Then
                    ddladdAccLDial.SelectedValue = dt.Rows(0)("EEC_DIALACCADDOSsel")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALODDV")) Then
                    ' Dial unaided group: the DV, NV and sel columns of each eye fill the three
                    ' Dial unaided dropdowns for that eye.
                    ddlvisionunaidedsphRDial.SelectedValue = dt.Rows(0)("EEC_DIALODDV")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALODNV")) Then
                    ddlvisionunaidedcylRDial.SelectedValue = dt.Rows(0)("EEC_DIALODNV")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALODsel")) Then
                    ddlvisionunaidedPHRDial.SelectedValue = dt.Rows(0)("EEC_DIALODsel")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALOSDV")) Then
                    ddlvisionunaidedsphLDial.SelectedValue = dt.Rows(0)("EEC_DIALOSDV")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALOSNV")) Then
                    ddlvisionunaidedcylLDial.SelectedValue = dt.Rows(0)("EEC_DIALOSNV")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALOSsel")) Then
                    ddlvisionunaidedPHLDial.SelectedValue = dt.Rows(0)("EEC_DIALOSsel")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALService")) Then
                    ' Dial service and comment text, copied like the main footer fields without a
                    ' zero test.
                    txtserviceDial.Value = dt.Rows(0)("EEC_DIALService")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DIALcomment")) Then
                    txtadviceDial.Value = dt.Rows(0)("EEC_DIALcomment")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DialArmSphOD")) Then
                    ' The Dial ARM values mirror the main ARM group: sphere and cylinder in hidden
                    ' fields, axis in txt inputs.
                    hdnDialArmSphOD.Value = dt.Rows(0)("EEC_DialArmSphOD")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DialArmCylOD")) Then
                    hdnDialArmCylOD.Value = dt.Rows(0)("EEC_DialArmCylOD")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DialArmSphOS")) Then
                    hdnDialArmSphOS.Value = dt.Rows(0)("EEC_DialArmSphOS")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DialArmCylOS")) Then
                    hdnDialArmCylOS.Value = dt.Rows(0)("EEC_DialArmCylOS")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DialArmAxisOD")) Then
                    txtDialArmAxisOD.Value = dt.Rows(0)("EEC_DialArmAxisOD")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_DialArmAxisOS")) Then
                    txtDialArmAxisOS.Value = dt.Rows(0)("EEC_DialArmAxisOS")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_AConstplus")) Then
                    ' txtAConstplus takes any non-null value, unlike the zero-tested EEN_ACONST
                    ' above.
                    txtAConstplus.Value = dt.Rows(0)("EEC_AConstplus")
                End If


                If Not IsDBNull(dt.Rows(0)("EEN_SchimerTestOD")) AndAlso Not dt.Rows(0)("EEN_SchimerTestOD") = 0 Then
                    ' Schimer test values of 0 are treated as absent and leave the inputs blank.
                    txtSchimerTestOD.Value = dt.Rows(0)("EEN_SchimerTestOD")
                End If
                If Not IsDBNull(dt.Rows(0)("EEN_SchimerTestOS")) AndAlso Not dt.Rows(0)("EEN_SchimerTestOS") = 0 Then
                    txtSchimerTestOS.Value = dt.Rows(0)("EEN_SchimerTestOS")
                End If


                If Not IsDBNull(dt.Rows(0)("EEC_ConealSensOD")) Then
                    ' Text values, copied whenever non-null.
                    txtConealSensOD.Value = dt.Rows(0)("EEC_ConealSensOD")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_ConealSensOS")) Then
                    txtConealSensOS.Value = dt.Rows(0)("EEC_ConealSensOS")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_TonoOM")) Then
                    txtTonoOM.Value = dt.Rows(0)("EEC_TonoOM")
                End If
                If Not IsDBNull(dt.Rows(0)("EEN_TonoNPC")) AndAlso Not dt.Rows(0)("EEN_TonoNPC") = 0 Then
                    ' TonoNPC and TonoNPL use the zero test, while TonoOM, TonoCT and the comments
                    ' are copied whenever non-null.
                    txtTonoNPC.Value = dt.Rows(0)("EEN_TonoNPC")
                End If

                If Not IsDBNull(dt.Rows(0)("EEC_TonoCT")) Then
                    txtTonoCT.Value = dt.Rows(0)("EEC_TonoCT")
                End If
                If Not IsDBNull(dt.Rows(0)("EEN_TonoNPL")) AndAlso Not dt.Rows(0)("EEN_TonoNPL") = 0 Then
                    txtTonoNPL.Value = dt.Rows(0)("EEN_TonoNPL")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_TonoComments")) Then
                    txtTonoComments.Value = dt.Rows(0)("EEC_TonoComments")
                End If


                If Not IsDBNull(dt.Rows(0)("EEC_ContraSensOD")) Then
                    ' Contrast and confrontation values per eye, copied as stored into text
                    ' inputs.
                    txtContraSensOD.Value = dt.Rows(0)("EEC_ContraSensOD")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_ContraSensOS")) Then
                    txtContraSensOS.Value = dt.Rows(0)("EEC_ContraSensOS")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_ConfrontOD")) Then
                    txtConfrontOD.Value = dt.Rows(0)("EEC_ConfrontOD")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_ConfrontOS")) Then
                    txtConfrontOS.Value = dt.Rows(0)("EEC_ConfrontOS")
                End If
                If Not IsDBNull(dt.Rows(0)("eec_avod1")) Then
                    ' The aided vision dropdowns mirror the unaided group. Because they come late
                    ' in the sequence, a value that does not match a list item here leaves all
                    ' earlier fields filled and the later ones untouched.
                    ddlvisionaidedsphR.SelectedValue = dt.Rows(0)("eec_avod1")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_avod2")) Then
                    ddlvisionaidedcylR.SelectedValue = dt.Rows(0)("eec_avod2")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_avos1")) Then
                    ddlvisionaidedsphL.SelectedValue = dt.Rows(0)("eec_avos1")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_avos2")) Then
                    ddlvisionaidedcylL.SelectedValue = dt.Rows(0)("eec_avos2")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_aphod")) Then
                    ddlvisionaidedPHR.SelectedValue = dt.Rows(0)("eec_aphod")
                End If

                If Not IsDBNull(dt.Rows(0)("eec_aphos")) Then
                    ddlvisionaidedPHL.SelectedValue = dt.Rows(0)("eec_aphos")
                End If

                If Not IsDBNull(dt.Rows(0)("EEC_LANTESEGMENT")) Then
                    ' Columns whose names start with EEC_L fill controls ending in L, and those
                    ' starting with EEC_R fill controls ending in R. All are plain text inputs.
                    txtAntSegmentL.Value = dt.Rows(0)("EEC_LANTESEGMENT")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_RANTESEGMENT")) Then
                    txtAntSegmentR.Value = dt.Rows(0)("EEC_RANTESEGMENT")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_LEFTLENS")) Then
                    txtLensL.Value = dt.Rows(0)("EEC_LEFTLENS")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_RIGHTLENS")) Then
                    txtLensR.Value = dt.Rows(0)("EEC_RIGHTLENS")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_LEXTRAOCMOVEMENT")) Then
                    txtOcularMoveL.Value = dt.Rows(0)("EEC_LEXTRAOCMOVEMENT")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_REXTRAOCMOVEMENT")) Then
                    txtOcularMoveR.Value = dt.Rows(0)("EEC_REXTRAOCMOVEMENT")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_LFUNEXAMDILATED")) Then
                    txtFudasDilatedL.Value = dt.Rows(0)("EEC_LFUNEXAMDILATED")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_RFUNEXAMDILATED")) Then
                    txtFundasDilatedR.Value = dt.Rows(0)("EEC_RFUNEXAMDILATED")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_LFUNEXAMUNDILATED")) Then
                    txtFudasUnDilatedL.Value = dt.Rows(0)("EEC_LFUNEXAMUNDILATED")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_RFUNEXAMUNDILATED")) Then
                    txtFundasUnDilatedR.Value = dt.Rows(0)("EEC_RFUNEXAMUNDILATED")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_LINDIRCTOPH")) Then
                    txtOphthalmologyL.Value = dt.Rows(0)("EEC_LINDIRCTOPH")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_RINDIRCTOPH")) Then
                    txtOphthalmologyR.Value = dt.Rows(0)("EEC_RINDIRCTOPH")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_LGONIOSCOPY")) Then
                    txtGonioscopyL.Value = dt.Rows(0)("EEC_LGONIOSCOPY")
                End If
                If Not IsDBNull(dt.Rows(0)("EEC_RGONIOSCOPY")) Then
                    txtGonioscopyR.Value = dt.Rows(0)("EEC_RGONIOSCOPY")
                End If

                ' Reached only when every copy above succeeded. It marks the freshly loaded form
                ' as unchanged; if any step threw, the flag keeps its earlier value.
                hdnChanged.Value = "N"
            End If
        Catch ex As Exception
            ' Asks the browser to run ShowError with a fixed title and message. The exception text
            ' is not shown to the user.
            RunScript("ShowError('Error','Failed to Load Spectacle Prescription.');")
            ' Logs the method name obtained through reflection (LoadData), the exception message
            ' and the request's raw URL, which includes any query string values used for the
            ' lookup.
            objGenFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod.Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
        End Try
    End Sub

#End Region

End Class
