' Sends one HTML mail through an SMTP host using an explicit user name and password and reports
' the result as a Boolean. The shared function configures an SmtpClient, builds a MailMessage,
' tries a single send, then disposes both objects whatever the outcome, so callers never hold
' them.
Imports System
Imports System.Net.Mail
Imports System.Text

Public Class SendEmail
    ''' <summary>
    ''' 发送Email
    ''' </summary>
    ''' <param name="Mhost">SMTP主机POP位置</param>
    ''' <param name="MEmailAdd">发送端邮箱名字(发送者)</param>
    ''' <param name="Mname">发送端邮箱名字(发送者)</param>
    ''' <param name="Mpassword">发送端邮箱密码 </param>
    ''' <param name="Msubject">主题</param>
    ''' <param name="Mbody">内容</param>
    ''' <param name="MReciveAdd">接收端邮箱名字</param>
    Public Shared Function sendEmial(ByVal Mhost As String, ByVal MEmailAdd As String, ByVal Mname As String, ByVal Mpassword As String, ByVal Msubject As String, ByVal Mbody As String, ByVal MReciveAdd As String) As Boolean
        Dim client As New SmtpClient
        client.Host = Mhost
        ' Turning off default credentials makes the client log in with Mname and Mpassword instead
        ' of the current Windows account.
        client.UseDefaultCredentials = False
        client.Credentials = New System.Net.NetworkCredential(Mname, Mpassword)
        client.DeliveryMethod = SmtpDeliveryMethod.Network
        ' MEmailAdd becomes the From address, separate from the login name; this constructor runs
        ' outside the Try, so an empty or malformed address throws to the caller.
        Dim message As New MailMessage(MEmailAdd, MReciveAdd) '邮件设置类

        message.Subject = Msubject '标题
        message.Body = Mbody '内容
        message.BodyEncoding = System.Text.Encoding.UTF8 '邮件内容的编码
        message.IsBodyHtml = True '是否是HTML邮件
        Try
            client.Send(message) '发送邮件
        Catch ex As Exception
            Return False
        Finally
            message.Dispose()
            client.Dispose()
        End Try
        Return True
    End Function
End Class
