Namespace Cylaza.Mediware.CAS.Domain

    Public Class PatientBLL

        ''' <summary>
        ''' The patient number in the form the patient table stores it.
        ''' </summary>
        Public Function PatientNumberConvert(ByVal patno As String) As String
            Return patno.ToUpper()
        End Function
    End Class
End Namespace
