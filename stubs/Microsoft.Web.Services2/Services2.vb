' Stand-in for Microsoft WSE 2.0 (Microsoft.Web.Services2), which no package registry serves.
' It holds only what RotTG5.ComRouter touches: the process-wide collection of SOAP input
' filters, which starts with the security filter in it, and that filter's type.

''' <summary>
''' A list of input filters; Remove(Type) takes out every filter of that type.
''' </summary>
Public Class SoapInputFilterCollection
    Inherits System.Collections.ObjectModel.Collection(Of Object)

    Public Overloads Sub Remove(ByVal filterType As Type)
        For i As Integer = Count - 1 To 0 Step -1
            If filterType.IsInstanceOfType(Me(i)) Then RemoveAt(i)
        Next
    End Sub
End Class

Namespace Security
    Public Class SecurityInputFilter
    End Class
End Namespace

Namespace Configuration
    Public Class WebServicesConfiguration
        Private Shared ReadOnly filters As New FilterConfiguration

        Public Shared ReadOnly Property FilterConfiguration() As FilterConfiguration
            Get
                Return filters
            End Get
        End Property
    End Class

    Public Class FilterConfiguration
        Private ReadOnly inputs As New SoapInputFilterCollection

        Sub New()
            inputs.Add(New Security.SecurityInputFilter)
        End Sub

        Public ReadOnly Property InputFilters() As SoapInputFilterCollection
            Get
                Return inputs
            End Get
        End Property
    End Class
End Namespace
