Imports System.Data
Imports System.Linq
Imports Cylaza.Mediware.CAS.Core

Namespace Cylaza.Mediware.CAS.Domain

    ''' <summary>
    ''' Keeps eye examinations in eye_examination. Create and SaveEye both walk ExamColumns from
    ''' first row to last, and ExamValue reads each value by reflection from the property named in
    ''' column 0. A new examination field therefore needs only one more row there, but the property
    ''' name must match SpectacleDto exactly, including case, as with "CtestL".
    ''' </summary>
    Public Class SpectacleBLL

        ''' <summary>
        ''' Each examination property of SpectacleDto and the eye_examination column that keeps it.
        ''' </summary>
        Private Shared ReadOnly ExamColumns As String(,) = {
            {"CTestR", "eec_covertestright"},
            {"CtestL", "eec_covertestleft"},
            {"OMoveR", "eec_occumoveright"},
            {"OMoveL", "eec_occumoveleft"},
            {"PReactionR", "eec_pupreactionright"},
            {"PReactionL", "eec_pupreactionleft"},
            {"Service", "eec_service"},
            {"Comment", "eec_comment"},
            {"armSphR", "eec_armodsph"},
            {"armSphL", "eec_armossph"},
            {"armCylR", "eec_armodcyl"},
            {"armCylL", "eec_armoscyl"},
            {"armAxisR", "eec_armodaxis"},
            {"armAxisL", "eec_armosaxis"},
            {"PgpSphR", "eec_pgpodsph"},
            {"PgpSphL", "eec_pgpossph"},
            {"PgpCylR", "eec_pgpodcyl"},
            {"PgpCylL", "eec_pgposcyl"},
            {"PgpAxisR", "eec_pgpodaxis"},
            {"PgpAxisL", "eec_pgposaxis"},
            {"PgpVisionR", "eec_pgpod4"},
            {"PgpVisionL", "eec_pgpos4"},
            {"PgpAddR", "eec_pgpaddod1"},
            {"PgpAddL", "eec_pgpaddos1"},
            {"PgpAddVisionR", "eec_pgpaddod2"},
            {"PgpAddVisionL", "eec_pgpaddos2"},
            {"PgDurationtxt", "eec_pgduration1"},
            {"PgDurationddl", "eec_pgduration2"},
            {"UavSPhR", "eec_uavod1"},
            {"UavSphL", "eec_uavos1"},
            {"UavCylR", "eec_uavod2"},
            {"UavCylL", "eec_uavos2"},
            {"UavPhR", "eec_phod"},
            {"UavPhL", "eec_phos"},
            {"AidedavSPhR", "eec_avod1"},
            {"AidedavSphL", "eec_avos1"},
            {"AidedavCylR", "eec_avod2"},
            {"AidedavCylL", "eec_avos2"},
            {"AidedavPhR", "eec_aphod"},
            {"AidedavPhL", "eec_aphos"},
            {"Drug", "eec_drugdialation"},
            {"SubcSphR", "eec_subcorrectionodsph"},
            {"SubcSphL", "eec_subcorrectionossph"},
            {"SubcCylR", "eec_subcorrectionodcyl"},
            {"SubcCylL", "eec_subcorrectionoscyl"},
            {"SubcAxisR", "eec_subcorrectionodaxis"},
            {"SubcAxisL", "eec_subcorrectionosaxis"},
            {"SubcVisionR", "eec_subcorrectionod"},
            {"SubcVisionL", "eec_subcorrectionos"},
            {"SubcAddR", "eec_subcorrectionaddod1"},
            {"SubcAddL", "eec_subcorrectionaddos1"},
            {"SubcAddVisionR", "eec_subcorrectionaddod2"},
            {"SubcAddVisionL", "eec_subcorrectionaddos2"},
            {"PmtSphR", "eec_pmtodsph"},
            {"PmtSphL", "eec_pmtossph"},
            {"PmtCylR", "eec_pmtodcyl"},
            {"PmtCylL", "eec_pmtoscyl"},
            {"PmtAxisR", "eec_pmtodaxis"},
            {"PmtAxisL", "eec_pmtosaxis"},
            {"PmtVisionR", "eec_pmtod"},
            {"PmtVisionL", "eec_pmtos"},
            {"PmtAddR", "eec_pmtaddod1"},
            {"PmtAddL", "eec_pmtaddos1"},
            {"PmtAddVisionR", "eec_pmtaddod2"},
            {"PmtAddVisionL", "eec_pmtaddos2"},
            {"AccSphR", "eec_accodsph"},
            {"AccSphL", "eec_accossph"},
            {"AccCylR", "eec_accodcyl"},
            {"AccCylL", "eec_accoscyl"},
            {"AccAxisR", "eec_accodaxis"},
            {"AccAxisL", "eec_accosaxis"},
            {"AccVisionR", "eec_accod"},
            {"AccVisionL", "eec_accos"},
            {"AccAddR", "eec_accaddod1"},
            {"AccAddL", "eec_accaddos1"},
            {"AccAddVisionR", "eec_accaddod2"},
            {"AccAddVisionL", "eec_accaddos2"},
            {"IopNctR", "eec_iopnctod1"},
            {"IopNctL", "eec_iopnctos1"},
            {"IopVisionR", "eec_iopnctod2"},
            {"IopVisionL", "eec_iopnctos2"},
            {"IopAtR", "eec_iopatod1"},
            {"IopAtL", "eec_iopatos1"},
            {"IopAtVisionR", "eec_iopatod2"},
            {"IopAtVisionL", "eec_iopatos2"},
            {"RetinoRV", "eec_retinoscopyodv"},
            {"RetinoRH", "eec_retinoscopyodh"},
            {"RetinoLV", "eec_retinoscopyosv"},
            {"RetinoLH", "eec_retinoscopyosh"},
            {"EEC_DIALWetretODV", "EEC_DIALWetretODV"},
            {"EEC_DIALWetretODH", "EEC_DIALWetretODH"},
            {"EEC_DIALWetretOSV", "EEC_DIALWetretOSV"},
            {"EEC_DIALWetretOSH", "EEC_DIALWetretOSH"},
            {"EEC_DIALSubjODSPH", "EEC_DIALSubjODSPH"},
            {"EEC_DIALSubjOSSPH", "EEC_DIALSubjOSSPH"},
            {"EEC_DIALSubjODCYL", "EEC_DIALSubjODCYL"},
            {"EEC_DIALSubjOSCYL", "EEC_DIALSubjOSCYL"},
            {"EEC_DIALSubjODAxis", "EEC_DIALSubjODAxis"},
            {"EEC_DIALSubjOSAxis", "EEC_DIALSubjOSAxis"},
            {"EEC_DIALSubjADDOD", "EEC_DIALSubjADDOD"},
            {"EEC_DIALSubjADDOS", "EEC_DIALSubjADDOS"},
            {"EEC_DIALPMTODSPH", "EEC_DIALPMTODSPH"},
            {"EEC_DIALPMTOSSPH", "EEC_DIALPMTOSSPH"},
            {"EEC_DIALPMTODCYL", "EEC_DIALPMTODCYL"},
            {"EEC_DIALPMTOSCYL", "EEC_DIALPMTOSCYL"},
            {"EEC_DIALPMTODAxis", "EEC_DIALPMTODAxis"},
            {"EEC_DIALPMTOSAxis", "EEC_DIALPMTOSAxis"},
            {"EEC_DIALPMTADDOD", "EEC_DIALPMTADDOD"},
            {"EEC_DIALPMTADDOS", "EEC_DIALPMTADDOS"},
            {"EEC_DIALACCODSPH", "EEC_DIALACCODSPH"},
            {"EEC_DIALACCOSSPH", "EEC_DIALACCOSSPH"},
            {"EEC_DIALACCODCYL", "EEC_DIALACCODCYL"},
            {"EEC_DIALACCOSCYL", "EEC_DIALACCOSCYL"},
            {"EEC_DIALACCODAxis", "EEC_DIALACCODAxis"},
            {"EEC_DIALACCOSAxis", "EEC_DIALACCOSAxis"},
            {"EEC_DIALACCADDOD", "EEC_DIALACCADDOD"},
            {"EEC_DIALACCADDOS", "EEC_DIALACCADDOS"},
            {"EEC_DIALSubjODSel", "EEC_DIALSubjODSel"},
            {"EEC_DIALSubjOSsel", "EEC_DIALSubjOSsel"},
            {"EEC_DIALSubjADDODSel", "EEC_DIALSubjADDODSel"},
            {"EEC_DIALSubjADDOSSel", "EEC_DIALSubjADDOSSel"},
            {"EEC_DIALPMTODsel", "EEC_DIALPMTODsel"},
            {"EEC_DIALPMTOSsel", "EEC_DIALPMTOSsel"},
            {"EEC_DIALPMTADDODsel", "EEC_DIALPMTADDODsel"},
            {"EEC_DIALPMTADDOSsel", "EEC_DIALPMTADDOSsel"},
            {"EEC_DIALACCODsel", "EEC_DIALACCODsel"},
            {"EEC_DIALACCOSsel", "EEC_DIALACCOSsel"},
            {"EEC_DIALACCADDODsel", "EEC_DIALACCADDODsel"},
            {"EEC_DIALACCADDOSsel", "EEC_DIALACCADDOSsel"},
            {"EEC_DIALODDV", "EEC_DIALODDV"},
            {"EEC_DIALODNV", "EEC_DIALODNV"},
            {"EEC_DIALODsel", "EEC_DIALODsel"},
            {"EEC_DIALOSDV", "EEC_DIALOSDV"},
            {"EEC_DIALOSNV", "EEC_DIALOSNV"},
            {"EEC_DIALOSsel", "EEC_DIALOSsel"},
            {"EEC_DIALService", "EEC_DIALService"},
            {"EEC_DIALcomment", "EEC_DIALcomment"},
            {"EEC_DialArmSphOD", "EEC_DialArmSphOD"},
            {"EEC_DialArmCylOD", "EEC_DialArmCylOD"},
            {"EEC_DialArmSphOS", "EEC_DialArmSphOS"},
            {"EEC_DialArmCylOS", "EEC_DialArmCylOS"},
            {"EEC_DialArmAxisOD", "EEC_DialArmAxisOD"},
            {"EEC_DialArmAxisOS", "EEC_DialArmAxisOS"},
            {"EEN_SCHIOTZRE", "EEN_SCHIOTZRE"},
            {"EEN_SCHIOTZLE", "EEN_SCHIOTZLE"},
            {"EEN_DUCTRE", "EEN_DUCTRE"},
            {"EEN_DUCTLE", "EEN_DUCTLE"},
            {"EEN_CCTRE", "EEN_CCTRE"},
            {"EEN_CCTLE", "EEN_CCTLE"},
            {"EEN_ACONST", "EEN_ACONST"},
            {"EEN_VRE", "EEN_VRE"},
            {"EEN_VLE", "EEN_VLE"},
            {"EEN_HRE", "EEN_HRE"},
            {"EEN_HLE", "EEN_HLE"},
            {"EEN_AXILENGTHRE", "EEN_AXILENGTHRE"},
            {"EEN_AXILENGTHLE", "EEN_AXILENGTHLE"},
            {"EEC_PCIOLPRE", "EEC_PCIOLPRE"},
            {"EEC_PCIOLPLE", "EEC_PCIOLPLE"},
            {"EEC_ACIOLPRE", "EEC_ACIOLPRE"},
            {"EEC_ACIOLPLE", "EEC_ACIOLPLE"},
            {"EEC_ACONSTRE", "EEC_ACONSTRE"},
            {"EEN_IOLPOWER", "EEN_IOLPOWER"},
            {"EEN_COLORVISIONRE", "EEN_COLORVISIONRE"},
            {"EEN_COLORVISIONLE", "EEN_COLORVISIONLE"},
            {"EEC_AConstplus", "EEC_AConstplus"},
            {"EEN_SchimerTestOD", "EEN_SchimerTestOD"},
            {"EEN_SchimerTestOS", "EEN_SchimerTestOS"},
            {"EEC_ConealSensOD", "EEC_ConealSensOD"},
            {"EEC_ConealSensOS", "EEC_ConealSensOS"},
            {"EEC_TonoOM", "EEC_TonoOM"},
            {"EEC_TonoCT", "EEC_TonoCT"},
            {"EEN_TonoNPC", "EEN_TonoNPC"},
            {"EEN_TonoNPL", "EEN_TonoNPL"},
            {"EEC_TonoComments", "EEC_TonoComments"},
            {"EEC_ContraSensOD", "EEC_ContraSensOD"},
            {"EEC_ContraSensOS", "EEC_ContraSensOS"},
            {"EEC_ConfrontOD", "EEC_ConfrontOD"},
            {"EEC_ConfrontOS", "EEC_ConfrontOS"},
            {"EEC_LANTESEGMENT", "EEC_LANTESEGMENT"},
            {"EEC_RANTESEGMENT", "EEC_RANTESEGMENT"},
            {"EEC_LEFTLENS", "EEC_LEFTLENS"},
            {"EEC_RIGHTLENS", "EEC_RIGHTLENS"},
            {"EEC_LEXTRAOCMOVEMENT", "EEC_LEXTRAOCMOVEMENT"},
            {"EEC_REXTRAOCMOVEMENT", "EEC_REXTRAOCMOVEMENT"},
            {"EEC_LFUNEXAMDILATED", "EEC_LFUNEXAMDILATED"},
            {"EEC_RFUNEXAMDILATED", "EEC_RFUNEXAMDILATED"},
            {"EEC_LFUNEXAMUNDILATED", "EEC_LFUNEXAMUNDILATED"},
            {"EEC_RFUNEXAMUNDILATED", "EEC_RFUNEXAMUNDILATED"},
            {"EEC_LINDIRCTOPH", "EEC_LINDIRCTOPH"},
            {"EEC_RINDIRCTOPH", "EEC_RINDIRCTOPH"},
            {"EEC_LGONIOSCOPY", "EEC_LGONIOSCOPY"},
            {"EEC_RGONIOSCOPY", "EEC_RGONIOSCOPY"}}

        ''' <summary>
        ''' The eye_examination rows that the condition selects. The caller builds the condition
        ''' and quotes its own values.
        ''' </summary>
        Public Function GetEyeExamination(ByVal condition As String, ByVal orderBy As String) As DataTable
            ' No parameters go with this SQL, so CreateCommand adds none and the condition must
            ' carry its values as literals. An empty orderBy adds no ORDER BY, which leaves the
            ' row order to the database. An empty condition leaves a bare WHERE, which the
            ' database rejects.
            Return GetTable("SELECT * FROM eye_examination WHERE " & condition & If(orderBy = "", "", " ORDER BY " & orderBy))
        End Function

        ''' <summary>
        ''' The admission's eye examinations, whichever doctor made them, one row each in the order
        ''' they were stored, with VisitDate, DOC_NAME and EYE_CODE.
        ''' </summary>
        Public Function GetVisitDates(ByVal ptNo As String, ByVal doCode As String, ByVal ipNo As String) As DataTable
            ' doCode is not passed, so $1 is the patient and $2 the admission. CreateCommand turns
            ' an empty ptNo or ipNo into NULL, and "= NULL" matches nothing, so either one empty
            ' gives an empty table. Through the LEFT JOIN, an examination whose do_code has no
            ' doctor row still appears, with DOC_NAME as DBNull.
            Return GetTable("SELECT e.visit_date AS ""VisitDate"", d.doc_name AS ""DOC_NAME"", e.eye_code AS ""EYE_CODE"" FROM eye_examination e LEFT JOIN doctor d ON d.do_code = e.do_code WHERE e.pt_no = $1 AND e.ip_no = $2 AND e.pat_type = 'I' ORDER BY e.eye_code", ptNo, ipNo)
        End Function

        ''' <summary>
        ''' Stores a new examination and gives the DTO its new eye_code. Its consultation is
        ''' already in dto.opn_key; the consultations, entry type and source are not kept here.
        ''' </summary>
        Public Function Create(ByVal dto As SpectacleDto, ByVal opConsult As OpConsultDto, ByVal entryType As String, ByVal entryFrom As String, ByVal remarks As String, ByVal ipConsult As IPConsultDto) As Boolean
            ' These ten columns and the ten values on the next line must stay in the same order.
            ' Placeholder $n takes values(n - 1), so a column moved without its value stores data
            ' in the wrong field.
            Dim columns As New List(Of String) From {"pt_no", "do_code", "vsc_slno", "ip_no", "pat_type", "opn_key", "us_code", "nsus_code", "ho_code", "visit_date"}
            ' Through CreateCommand, an empty string or a VisitDate left at Date.MinValue is
            ' stored as NULL rather than as "" or year 1.
            Dim values As New List(Of Object) From {dto.ptno, dto.docode, dto.vsc_slno, dto.IPNo, dto.Pat_type, dto.opn_key, dto.us_code, dto.NSUS_code, dto.HospitalCode, dto.VisitDate}
            ' GetUpperBound(0) is the index of the last ExamColumns row, so the loop covers every
            ' row once, in table order.
            For i As Integer = 0 To ExamColumns.GetUpperBound(0)
                columns.Add(ExamColumns(i, 1))
                ' ExamValue fetches the property named in the same row, so each value lines up
                ' with the column added on the line before.
                values.Add(ExamValue(dto, i))
            Next
            ' Numbers every column from $1 up. With the ten fixed columns first, the first exam
            ' column gets $11, and the last placeholder equals columns.Count.
            Dim places = Enumerable.Range(1, columns.Count).Select(Function(n) "$" & n)
            ' RETURNING hands the new eye_code to ExecuteScalar, and that key is then written back
            ' to the DTO. A later SaveEye call finds the row by this same key.
            dto.eye_code = Execute("INSERT INTO eye_examination (" & String.Join(", ", columns) & ") VALUES (" & String.Join(", ", places) & ") RETURNING eye_code", values.ToArray())
            ' Always True here. If the insert fails, the exception from Execute leaves the method
            ' before this line is reached.
            Return True
        End Function

        ''' <summary>
        ''' Writes the examination fields over the row whose eye_code is dto.eye_code; True when
        ''' that row exists. The row's patient, visit and consultation stay as stored.
        ''' </summary>
        Public Function SaveEye(ByVal dto As SpectacleDto, ByVal opConsult As OpConsultDto, ByVal remarks As String, ByVal entryFrom As String) As Boolean
            ' Unlike Create, the update sets only the examination columns. Patient, visit,
            ' consultation and user columns are left untouched.
            Dim assignments As New List(Of String)
            Dim values As New List(Of Object)
            For i As Integer = 0 To ExamColumns.GetUpperBound(0)
                ' The value is added before its assignment is built on purpose. After the add,
                ' values.Count is the 1-based position of that value, so it is the right
                ' placeholder number.
                values.Add(ExamValue(dto, i))
                ' For the first row, Count is 1, which gives "eec_covertestright = $1". If the two
                ' lines were swapped, every assignment would point at the value before its own.
                assignments.Add(ExamColumns(i, 1) & " = $" & values.Count)
            Next
            ' Added last, the key takes the highest placeholder, one more than the number of
            ' ExamColumns rows, and the WHERE clause picks that number up from values.Count.
            values.Add(dto.eye_code)
            ' The UPDATE returns one row per row it changed, and the outer count(*) turns that
            ' into the single scalar that Execute can return. The result is therefore greater than
            ' zero only when some row had this eye_code. No match gives a count of 0, so the
            ' method returns False without an error.
            Return Execute("WITH updated AS (UPDATE eye_examination SET " & String.Join(", ", assignments) & " WHERE eye_code = $" & values.Count & " RETURNING 1) SELECT count(*) FROM updated", values.ToArray()) > 0
        End Function

        ''' <summary>
        ''' The page doubles each quote of its free text for an SQL literal; the value goes in as a
        ''' parameter, so the text is stored as the user typed it.
        ''' </summary>
        Private Shared Function ExamValue(ByVal dto As SpectacleDto, ByVal index As Integer) As Object
            ' GetProperty matches the name case-sensitively. If no property has that name, it
            ' returns Nothing, and the GetValue call then throws a NullReferenceException. An
            ' unset string property yields Nothing, which CreateCommand stores as NULL.
            Dim value As Object = GetType(SpectacleDto).GetProperty(ExamColumns(index, 0)).GetValue(dto)
            ' Undoes the page's doubling: "it''s" becomes "it's", and a single quote is left as it
            ' is. Only strings are changed. An empty string stays "" here and becomes NULL in
            ' CreateCommand.
            If TypeOf value Is String Then Return CStr(value).Replace("''", "'")
            ' Numbers, dates and other non-string values pass through unchanged and go to the
            ' database as parameters of their own type.
            Return value
        End Function
    End Class
End Namespace
