' Declares the server controls of an eye-exam page class as Protected WithEvents fields, so page
' code can read them and attach handlers with Handles clauses. Hidden inputs return their values
' on each form post. The drop-down lists come in pairs with R and L suffixes.
Imports Microsoft.VisualBasic
Imports System.Web
Imports System.Web.HttpServerUtility
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports CylazaFx40.Sysatro.CAS.Domain.Patients
Imports CylazaFx40.Sysatro.CAS.Core
Imports CylazaFx40.Sysatro.CAS.Domain.UserRights
Imports CylazaFx40.Sysatro.CAS.Domain.Core
Imports CylazaFx40.Sysatro.CAS.Domain.EMR
Imports Cylaza.WebForms.CodeAccessWeb.Domain.Appointments
Imports System.Web.Services
Imports System.Web.Script.Serialization
Imports CylazaFx40.Sysatro.CAS.Domain.OtherDoc


Partial Class EMR_EyeExamWithRights
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState
    '1.7.3 -- rework: 2017-11


#Region "Controls"

    'WebControls

    'HtmlControls


    'added on 23-Aug-2013

    'Schirmer's

    'tonometer

    'added on 20-Aug-2013

    'Tonometer

    'START - 1.7.3 -- rework: 2017-11

    'START:01-Jan-2017
    'START:01-Jan-2017
    Protected WithEvents hdnkeyvalue, hdnChanged As HtmlInputHidden

    ''' <summary>
    ''' HtmlInputHidden values are posted back with the form, so these fields keep their values
    ''' across postbacks.
    ''' </summary>
    Protected WithEvents hidMode, hidEyeCode As HtmlInputHidden


    'WebControls
    Protected WithEvents ddlcovertestR, ddlcovertestL As DropDownList
    ''' <summary>
    ''' Each pair holds one list per suffix, so a change to one list usually needs the same change
    ''' to its partner.
    ''' </summary>
    Protected WithEvents ddlocularmoveR, ddlocularmoveL As DropDownList
    Protected WithEvents ddlpupilReactionR, ddlpupilreactionL As DropDownList


#End Region

End Class
