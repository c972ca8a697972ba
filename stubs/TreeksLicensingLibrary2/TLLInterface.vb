' Stands in for the licensing library TreeksLicensingLibrary2, which can't be had here. It holds only
' what TLLModule calls: it shows no window and checks or activates no licence.
Namespace EasyIntegration
    Public Class TLLInterface
        Public ReadOnly Property RegistrationFormTranslations As New List(Of String)

        Public Sub New(initChunk As Byte(), password As String, setting As Boolean)
        End Sub
    End Class
End Namespace
