' Two separate classes, each holding only a network credential in a read-write Credentials
' property.
Namespace FServicesPROD

    Public Class insertAePReqESoapBinding

        Public Property Credentials As System.Net.NetworkCredential
    End Class

    Public Class templateAePReqESoapBinding

        Public Property Credentials As System.Net.NetworkCredential
    End Class
End Namespace
