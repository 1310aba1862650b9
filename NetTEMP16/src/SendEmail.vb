' Sends one UTF-8 HTML email over SMTP with explicit credentials, and returns False instead of
' throwing when the send itself fails.
Imports System.Net.Mail

Public Class SendEmail
    Public Shared Function sendEmial(ByVal Mhost As String, ByVal MEmailAdd As String, ByVal Mname As String, ByVal Mpassword As String, ByVal Msubject As String, ByVal Mbody As String, ByVal MReciveAdd As String) As Boolean

        Dim smtp As New System.Net.Mail.SmtpClient()
        smtp.Host = Mhost
        smtp.UseDefaultCredentials = False
        smtp.Credentials = New System.Net.NetworkCredential(Mname, Mpassword)
        smtp.DeliveryMethod = Net.Mail.SmtpDeliveryMethod.Network
        Dim email As New MailMessage(MEmailAdd, MReciveAdd)

        email.Subject = Msubject
        email.Body = Mbody
        email.BodyEncoding = System.Text.Encoding.UTF8
        email.IsBodyHtml = True
        ' Finally disposes the message and the client on both paths, so the True at the end is
        ' reached only after Send completes.
        Try
            smtp.Send(email)
        Catch ex As Exception
            Return False
        Finally
            email.Dispose()
            smtp.Dispose()
        End Try
        Return True


    End Function


End Class
