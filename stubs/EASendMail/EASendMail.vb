' Stand-in for the EASendMail SMTP library (namespace EASendMail): a message carries the licence
' code it was created with, and SmtpClient.SendMail checks that code before it connects. This
' stand-in registers no licence code, so the check never passes and SendMail always fails with
' the licence error; no mail is sent.
Imports System

Namespace EASendMail

    Public Enum SmtpConnectType
        ConnectSSLAuto = 1
    End Enum

    Public Class SmtpMail
        Friend ReadOnly LicenseCode As String

        Public Sub New(licenseCode As String)
            Me.LicenseCode = licenseCode
        End Sub

        Public Property From As String
        Public Property [To] As String
        Public Property Subject As String
        Public Property TextBody As String
    End Class

    Public Class SmtpServer
        Public Sub New(server As String)
            Me.Server = server
        End Sub

        Public Property Server As String
        Public Property Port As Integer = 25
        Public Property ConnectType As SmtpConnectType
        Public Property User As String
        Public Property Password As String
        Public Property UseDefaultCredentials As Boolean
    End Class

    Public Class SmtpClient
        ' The licence codes this copy of the library accepts: none.
        Private Shared ReadOnly RegisteredLicenseCodes As String() = {}

        Public Sub SendMail(server As SmtpServer, mail As SmtpMail)
            If Array.IndexOf(RegisteredLicenseCodes, mail.LicenseCode) < 0 Then
                Throw New Exception("Invalid license code: """ & mail.LicenseCode & """ is not a valid EASendMail license code.")
            End If
        End Sub
    End Class

End Namespace
