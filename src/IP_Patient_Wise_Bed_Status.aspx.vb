' Looks up an admitted patient's bed details by patient ID and shows them in a repeater, alongside
' surname, name and doctor text boxes. The search button calls bedStatusSearch, which normalizes
' the typed ID and checks three things in turn: that the patient exists, that they are admitted
' under the session's HoCode, and that they have an IP number. It then loads the details for that
' IP number. Each failed check shows a warning, binds the repeater to the empty string field dt1
' so no rows show, and clears the four text boxes. Clear does the same reset without a warning.
Imports System.Data
Imports Cylaza.Mediware.CAS.Domain

Partial Class IP_Patient_Wise_Bed_Status
    Inherits System.Web.UI.Page

    Dim genfun As GenFunction = New GenFunction
    Dim IPAdmission As IPAdmissionBLL = New IPAdmissionBLL
    Dim mhcode As String = ""
    Dim dtdetails As DataTable
    Dim ipno As String = ""
    Dim ipn As String = ""
    Dim dt1 As String = ""

    Private Sub bedStatusSearch()
        Dim patno As String = txtpatno.Text
        Dim pat As PatientBLL = New PatientBLL
        ' The trimmed ID goes through PatientNumberConvert, and a blank result stops the search
        ' before any lookup.
        patno = pat.PatientNumberConvert(patno.Trim())
        If patno = "" Then
            genfun.RunScript(Me, "ShowError('Warning','Please enter Patient ID ');", False)
            txtpatno.Focus()
            Exit Sub
        End If
        ' The converted ID is written back so every lookup below uses it.
        txtpatno.Text = patno

        ' The checks run in the order res, res2, ipno, so an unknown patient gets "No such
        ' Patient" rather than "not Admitted"; this local ipno hides the class field of the same
        ' name.
        Dim res As String = IPAdmission.getpat(txtpatno.Text)
        Dim res2 As String = IPAdmission.getippat(txtpatno.Text, HttpContext.Current.Session("HoCode"))
        Dim ipno As String = IPAdmission.getipno(txtpatno.Text, Session("HoCode"))

        If res = "" Then
            genfun.RunScript(Me, "ShowError('Warning','No such Patient Retype the Patient ID ');", False)
            rptbed.DataSource = dt1
            rptbed.DataBind()
            txtpatno.Text = ""
            txtsurname.Text = ""
            txtpatname.Text = ""
            txtdocname.Text = ""
            txtpatno.Focus()
            Exit Sub
        End If
        If res2 = "" Then
            genfun.RunScript(Me, "ShowError('Warning','Patient not Admitted ');", False)
            rptbed.DataSource = dt1
            rptbed.DataBind()
            txtpatno.Text = ""
            txtsurname.Text = ""
            txtpatname.Text = ""
            txtdocname.Text = ""
            txtpatno.Focus()
            Exit Sub
        End If
        If ipno = "" Then
            genfun.RunScript(Me, "ShowError('Warning','Patient not Admitted ');", False)
            rptbed.DataSource = dt1
            rptbed.DataBind()
            txtpatno.Text = ""
            txtsurname.Text = ""
            txtpatname.Text = ""
            txtdocname.Text = ""
            txtpatno.Focus()
            Exit Sub
        Else
            ' The IP number is kept in the hidden field before the details load.
            hdnipno.Value = ipno
            Dim dt2 As DataTable = IPAdmission.getpatdetails(ipno)
            ' With no detail rows, the screen is cleared as for a patient not admitted.
            If dt2.Rows.Count > 0 Then
                ' Only the first row fills the text boxes, while the repeater lists every row.
                txtpatno.Text = dt2.Rows(0)("pt_no").ToString
                txtsurname.Text = dt2.Rows(0)("sac_alias").ToString
                txtpatname.Text = dt2.Rows(0)("ptc_ptname").ToString
                txtdocname.Text = dt2.Rows(0)("doc_name").ToString
                rptbed.DataSource = dt2
                rptbed.DataBind()
            Else
                genfun.RunScript(Me, "ShowError('Warning','Patient not Admitted ');", False)
                rptbed.DataSource = dt1
                rptbed.DataBind()
                txtpatno.Text = ""
                txtsurname.Text = ""
                txtpatname.Text = ""
                txtdocname.Text = ""
                txtpatno.Focus()
            End If
        End If

    End Sub

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Runs on every request, postbacks included; mhcode is read here, but the search reads the
        ' session directly.
        genfun.CheckSession()
        mhcode = Session("HoCode")
        If IsPostBack = False Then
        End If
    End Sub

    Protected Sub btnClear_ServerClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClear.ServerClick
        ' Binding Nothing leaves the repeater empty, just as dt1 does in the search.
        rptbed.DataSource = Nothing
        rptbed.DataBind()
        txtpatno.Text = ""
        txtsurname.Text = ""
        txtpatname.Text = ""
        txtdocname.Text = ""
        txtpatno.Focus()
    End Sub

    Protected Sub btnSearch_ServerClick(ByVal Sender As Object, ByVal e As EventArgs) Handles BtnSearch.Click
        bedStatusSearch()
    End Sub
End Class
