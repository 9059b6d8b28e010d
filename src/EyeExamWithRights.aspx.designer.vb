Option Strict On
Option Explicit On


Partial Public Class EMR_EyeExamWithRights
    Inherits System.Web.UI.Page

    '''<summary>
    '''Head1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead

    '''<summary>
    '''ScriptManager1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ScriptManager1 As Global.System.Web.UI.ScriptManager

    '''<summary>
    '''tabMainEntry control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tabMainEntry As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''tabDetailedEntry control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tabDetailedEntry As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''tabdialated control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tabdialated As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''tabOtherProcdure control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tabOtherProcdure As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''tabPhysicalExam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tabPhysicalExam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''TabSection control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents TabSection As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''txtAntSegmentL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtAntSegmentL As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtAntSegmentR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtAntSegmentR As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtLensL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtLensL As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtLensR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtLensR As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtOcularMoveL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtOcularMoveL As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtOcularMoveR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtOcularMoveR As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtFudasDilatedL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtFudasDilatedL As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtFundasDilatedR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtFundasDilatedR As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtFudasUnDilatedL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtFudasUnDilatedL As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtFundasUnDilatedR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtFundasUnDilatedR As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtOphthalmologyL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtOphthalmologyL As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtOphthalmologyR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtOphthalmologyR As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtGonioscopyL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtGonioscopyL As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtGonioscopyR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtGonioscopyR As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''UpdatePanel5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UpdatePanel5 As Global.System.Web.UI.UpdatePanel

    '''<summary>
    '''tab5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tab5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''hdntxtsphpowerR2Dial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphpowerR2Dial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylpowerR2Dial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylpowerR2Dial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtsphpowerL2Dial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphpowerL2Dial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylpowerL2Dial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylpowerL2Dial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''Table1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Table1 As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''hdnDialArmSphOD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnDialArmSphOD As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdnDialArmCylOD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnDialArmCylOD As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtDialArmAxisOD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtDialArmAxisOD As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnDialArmSphOS control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnDialArmSphOS As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdnDialArmCylOS control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnDialArmCylOS As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtDialArmAxisOS control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtDialArmAxisOS As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdntxtsphAccRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphAccRDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylAccRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylAccRDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaxisSCRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisSCRDial As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlvisionSCRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionSCRDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtaddAccRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtaddAccRDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddladdSCRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddladdSCRDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtsphAccLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphAccLDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylAccLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylAccLDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaxisSCLtxtaxisSCL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisSCLtxtaxisSCL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlvisionSCLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionSCLDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtaddAccLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtaddAccLDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddladdSCLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddladdSCLDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtsphSCRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphSCRDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylSCRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylSCRDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaxisPmtRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisPmtRDial As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlvisionPmtRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionPmtRDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtaddSCRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtaddSCRDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddladdPMTRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddladdPMTRDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtsphSCLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphSCLDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylSCLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylSCLDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaxisPmtLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisPmtLDial As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlvisionPmtLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionPmtLDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtaddSCLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtaddSCLDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddladdPMTLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddladdPMTLDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionunaidedsphRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionunaidedsphRDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionunaidedcylRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionunaidedcylRDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionunaidedPHRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionunaidedPHRDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionunaidedsphLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionunaidedsphLDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionunaidedcylLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionunaidedcylLDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionunaidedPHLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionunaidedPHLDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtsphPmtRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphPmtRDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylPmtRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylPmtRDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaxisAccRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisAccRDial As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlvisionAccRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionAccRDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtaddPMTRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtaddPMTRDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddladdAccRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddladdAccRDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtsphPmtLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphPmtLDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylPmtLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylPmtLDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaxisAccLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisAccLDial As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlvisionAccLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionAccLDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtaddPMTLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtaddPMTLDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddladdAccLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddladdAccLDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''txtserviceDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtserviceDial As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtadviceDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtadviceDial As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''UpdatePanel3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UpdatePanel3 As Global.System.Web.UI.UpdatePanel

    '''<summary>
    '''tab3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tab3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''txtSchimerTestOD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtSchimerTestOD As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtSchimerTestOS control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtSchimerTestOS As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtConealSensOD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtConealSensOD As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtConealSensOS control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtConealSensOS As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtTonoOM control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtTonoOM As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtTonoCT control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtTonoCT As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtTonoNPC control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtTonoNPC As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtTonoNPL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtTonoNPL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtTonoComments control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtTonoComments As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtContraSensOD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtContraSensOD As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtContraSensOS control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtContraSensOS As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtConfrontOD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtConfrontOD As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtConfrontOS control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtConfrontOS As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtSchRE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtSchRE As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnSchRE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnSchRE As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''SelcDuctRE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelcDuctRE As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''txtCctRE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtCctRE As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtSchLE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtSchLE As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''SelcDuctLE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelcDuctLE As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''txtCctLE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtCctLE As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''tableTonoMetry1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tableTonoMetry1 As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''txtAConstplus control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtAConstplus As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtAConstPointVal control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtAConstPointVal As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtREV control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtREV As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtLEV control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtLEV As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtREH control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtREH As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtLEH control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtLEH As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtALRE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtALRE As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtALLE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtALLE As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtPIOLPRE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtPIOLPRE As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtPIOLPLE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtPIOLPLE As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtAIolPRE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtAIolPRE As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtAIolPLE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtAIolPLE As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtAConst control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtAConst As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtIolPower control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtIolPower As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''SelColorVRE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelColorVRE As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''SelColorVLE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelColorVLE As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''tableTonoMetry2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tableTonoMetry2 As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''UpdatePanel4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UpdatePanel4 As Global.System.Web.UI.UpdatePanel

    '''<summary>
    '''tab4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tab4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''hdntxtarmSphR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtarmSphR As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylarmR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylarmR As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaxisarmR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisarmR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdntxtspharmL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtspharmL As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylarmL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylarmL As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaxisarmL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisarmL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''tblarm control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tblarm As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''txtNCTR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtNCTR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlNCTR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlNCTR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtNCTL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtNCTL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlNCTL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlNCTL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''tbliop control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tbliop As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''UpdatePanel2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UpdatePanel2 As Global.System.Web.UI.UpdatePanel

    '''<summary>
    '''tab2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tab2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''divPrevData control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents divPrevData As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''btnLoad control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btnLoad As Global.System.Web.UI.HtmlControls.HtmlInputButton

    '''<summary>
    '''btSave control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btSave As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''hdnPrevEyecode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnPrevEyecode As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtRetinoRV control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtRetinoRV As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtRetinoLV control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtRetinoLV As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtRetinoRH control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtRetinoRH As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtRetinoLH control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtRetinoLH As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''tblretinoscopy control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tblretinoscopy As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''hdntxtarmSphR11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtarmSphR11 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylarmR11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylarmR11 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaxisarmR11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisarmR11 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdntxtspharmL11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtspharmL11 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylarmL11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylarmL11 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaxisarmL11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisarmL11 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''tblarm1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tblarm1 As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''txtNCTR11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtNCTR11 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlNCTR11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlNCTR11 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtNCTL11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtNCTL11 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlNCTL11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlNCTL11 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''tbliop11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tbliop11 As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''hdntxtsphPowerR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphPowerR As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylpowerR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylpowerR As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaxispowerR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxispowerR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlvisionpowerR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionpowerR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtaddPGPR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtaddPGPR As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddladdPGPR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddladdPGPR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtsphpowerL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphpowerL As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylpowerL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylpowerL As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaxispowerL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxispowerL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlvisionpowerL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionpowerL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtaddPGPL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtaddPGPL As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddladdPGPL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddladdPGPL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionaidedsphR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionaidedsphR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionaidedcylR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionaidedcylR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionaidedPHR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionaidedPHR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionaidedsphL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionaidedsphL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionaidedcylL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionaidedcylL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionaidedPHL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionaidedPHL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtsphAccR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphAccR As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylAccR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylAccR As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaxisSCR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisSCR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlvisionSCR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionSCR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtaddAccR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtaddAccR As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddladdSCR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddladdSCR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtsphAccL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphAccL As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylAccL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylAccL As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaxisSCL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisSCL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlvisionSCL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionSCL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtaddAccL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtaddAccL As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddladdSCL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddladdSCL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionunaidedsphR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionunaidedsphR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionunaidedcylR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionunaidedcylR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionunaidedPHR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionunaidedPHR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionunaidedsphL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionunaidedsphL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionunaidedcylL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionunaidedcylL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionunaidedPHL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionunaidedPHL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtsphSCR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphSCR As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylSCR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylSCR As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaxisPmtR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisPmtR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlvisionPmtR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionPmtR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtaddSCR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtaddSCR As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddladdPMTR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddladdPMTR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtsphSCL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphSCL As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylSCL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylSCL As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaxisPmtL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisPmtL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlvisionPmtL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionPmtL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtaddSCL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtaddSCL As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddladdPMTL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddladdPMTL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''txtdrugfordilation control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtdrugfordilation As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtpgduration control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtpgduration As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlPgduration control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlPgduration As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''txtATR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtATR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlATR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlATR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtATL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtATL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlATL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlATL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdntxtsphPmtR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphPmtR As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylPmtR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylPmtR As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaxisAccR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisAccR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlvisionAccR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionAccR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtaddPMTR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtaddPMTR As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddladdAccR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddladdAccR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtsphPmtL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphPmtL As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylPmtL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylPmtL As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaxisAccL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisAccL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlvisionAccL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionAccL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtaddPMTL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtaddPMTL As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddladdAccL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddladdAccL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''txtservice control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtservice As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtadvice control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtadvice As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''updPanel1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents updPanel1 As Global.System.Web.UI.UpdatePanel

    '''<summary>
    '''tab1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tab1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''eyeexamination control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents eyeexamination As Global.System.Web.UI.HtmlControls.HtmlForm

End Class
