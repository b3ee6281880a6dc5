Imports MySqlConnector

Namespace Cylaza.Mediware.CAS.Domain

    ''' <summary>
    ''' Reads admissions and bed moves from the hospital database.
    ''' </summary>
    Public Class IPAdmissionBLL

        Private ReadOnly connectionString As String = System.Web.Configuration.WebConfigurationManager.ConnectionStrings("Hospital").ConnectionString

        ''' <summary>
        ''' The patient's number when the patient table holds it, else "".
        ''' </summary>
        Public Function getpat(ByVal ptno As String) As String
            Return GetValue("SELECT pt_no FROM patient WHERE pt_no = @ptno", ptno, Nothing)
        End Function

        ''' <summary>
        ''' The patient's number when an admission record exists for that patient at that hospital, else "".
        ''' </summary>
        Public Function getippat(ByVal ptno As String, ByVal hocode As String) As String
            Return GetValue("SELECT ip_ptno FROM ipadmission WHERE ip_ptno = @ptno AND ip_hocode = @hocode LIMIT 1", ptno, hocode)
        End Function

        ''' <summary>
        ''' The IP number of the patient's latest admission at that hospital; "" when there is none or it has no number yet.
        ''' </summary>
        Public Function getipno(ByVal ptno As String, ByVal hocode As String) As String
            Return GetValue("SELECT ip_no FROM ipadmission WHERE ip_ptno = @ptno AND ip_hocode = @hocode ORDER BY ip_date DESC LIMIT 1", ptno, hocode)
        End Function

        ''' <summary>
        ''' One row a bed that the admission has held, oldest first; dt counts the days until now while the bed is still held.
        ''' </summary>
        Public Function getpatdetails(ByVal ipno As String) As DataTable
            Dim sql As String = "SELECT pt_no, sac_alias, ptc_ptname, doc_name, bdc_no, nsc_alias, rmc_occupby, rmd_occupdate, rmd_relesedate," &
                " DATEDIFF(IFNULL(rmd_relesedate, NOW()), rmd_occupdate) AS dt, usc_name, rtc_desc" &
                " FROM ipadmission JOIN patient ON pt_no = ip_ptno JOIN salutation ON sac_code = pt_saccode" &
                " JOIN doctor ON doc_code = ip_doccode JOIN bedmovement ON rmc_ipno = ip_no JOIN bedmovementdetail ON rmd_rmcid = rmc_id" &
                " JOIN bed ON bdc_no = rmc_bdcno JOIN nursingstation ON nsc_code = bdc_nsccode JOIN roomtype ON rtc_code = bdc_rtccode" &
                " JOIN users ON usc_code = rmd_usccode WHERE ip_no = @ipno ORDER BY rmd_occupdate"
            Dim details As DataTable = New DataTable
            Using con As MySqlConnection = New MySqlConnection(connectionString)
                Dim da As MySqlDataAdapter = New MySqlDataAdapter(sql, con)
                da.SelectCommand.Parameters.AddWithValue("@ipno", ipno)
                da.Fill(details)
            End Using
            Return details
        End Function

        Private Function GetValue(ByVal sql As String, ByVal ptno As String, ByVal hocode As String) As String
            Using con As MySqlConnection = New MySqlConnection(connectionString)
                Dim cmd As MySqlCommand = New MySqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@ptno", ptno)
                cmd.Parameters.AddWithValue("@hocode", hocode)
                con.Open()
                Return Convert.ToString(cmd.ExecuteScalar())
            End Using
        End Function
    End Class
End Namespace
