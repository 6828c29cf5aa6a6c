' Lets the user move licence data for this installation in three ways. Export writes the value
' from Sys_Security to a file. Import accepts a file only if its text equals Get_Security of that
' value. Email sends that expected value as an attachment with company details. The email path
' runs in order: MissingDetails checks or fills in company, city and mobile, the click handler
' sets the shared fields, BW1 sends the mail on a background thread, and Timer1 shows a tick count
' until the worker completes.
Imports System.IO
Imports System.Xml.Serialization
Imports System.Net.Mail
Public Class LICENSE
    ''' <summary>
    ''' TypeofLicence, AC_SENDER, TypeofTerm and TypeofKey are set by the email click just before
    ''' BW1 starts, and SendLicenceMail reads them on the worker thread.
    ''' </summary>
    Dim TypeofLicence As String = ""
    Dim TypeofTerm As String = ""
    Dim Al As New ArrayList
    Dim AC_SENDER As String = ""
    Public PathInfo As String = ""
    Dim TypeofKey As String = ""
    ''' <summary>
    ''' Counts Timer1 ticks while a send is in progress and is reset to 0 at the start of each send.
    ''' </summary>
    Dim cnt = 0
    Dim AC_SENDER_2 As String = ""
    Dim List As New Hashtable
    Dim PATH As String = Application.StartupPath & "\sqlcompany.ags"
    Dim dt As DataTable
    Private Delegate Sub AddDelegate(ByVal CMB As ComboBox, ByVal Value As String)
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Import_LicenceKey.Click
        Dim OFD As New OpenFileDialog
        OFD.Filter = "Library(*.dll)|*.dll"
        Dim Sec As String
        If OFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim f As New StreamReader(OFD.FileName)
            Dim VALUE As String = f.ReadToEnd
            Sec = Sys_Security()
            ' Only an exact match of the whole file text is accepted; on a match the value is
            ' stored through WriteSecurity, and setting DialogResult closes the form when it was
            ' opened with ShowDialog.
            If VALUE = Get_Security(Sec) Then
                WriteSecurity(VALUE)
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Else
                MsgBox("Invalid File Try Again!")
            End If
        End If
    End Sub
    Private Sub BTN_EXPORT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_EXPORT_LicenceKEY.Click
        ' Any error from the dialog or the write is caught and dropped, so a failed export shows
        ' nothing to the user.
        Try
            Dim SFD As New SaveFileDialog
            SFD.Filter = "Library(*.dll)|*.dll"
            If (SFD.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                Dim f As New StreamWriter(SFD.FileName)
                Dim Value As String = Sys_Security()
                f.Write(Value)
                f.Close()
            End If
        Catch ex As Exception

        Finally

        End Try
    End Sub
    Private Sub BTN_EMAIL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_send_license_via_internet.Click
        ' A non-empty result means MissingDetails has already shown what is missing, so nothing is
        ' sent.
        If MissingDetails() <> "" Then

        Else
            cnt = 0
            TypeofLicence = Get_Security(Sys_Security)
            AC_SENDER = "licence@mailhost.example"
            TypeofTerm = " Licence"
            TypeofKey = "_Licence"
            ' RunWorkerAsync throws if BW1 is still busy with an earlier send.
            Timer1.Enabled = True
            BW1.RunWorkerAsync(Me.Tag)
            Timer1.Start()

        End If
    End Sub
    Private Sub BW1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BW1.DoWork
        SendLicenceMail(e.Argument)
    End Sub
    Private Sub SendLicenceMail(ByVal Value As String)
        Dim MailSender As String
        Dim oMailer As New SmtpClient()
        MailSender = "licence@mailhost.example"
        oMailer.Credentials = New System.Net.NetworkCredential(AC_SENDER, "SMTP_PASSWORD")
        oMailer.Port = 587
        ' The If operator uses the SmtpHost setting when that key exists and the fallback host
        ' when it is Nothing.
        oMailer.Host = If(ConfigurationManager.AppSettings("SmtpHost"), "smtp.gmail.com")
        oMailer.EnableSsl = True
        Try
            Dim Sendmail As New System.Net.Mail.MailMessage()
            Dim ArrStrs() As String = MailSender.Split(",")
            Dim Id As Byte
            Sendmail.From = New System.Net.Mail.MailAddress(MailSender, My.Forms.Mainform.Company, System.Text.Encoding.UTF8)
            ' Each comma-separated entry of MailSender becomes a recipient; Id is a Byte, so a
            ' list longer than 256 entries would overflow the loop.
            For Id = 0 To ArrStrs.Length - 1
                Sendmail.To.Add(ArrStrs(Id))
            Next
            ' For company Acme in Pune the subject reads "Acme Pune Licence".
            Sendmail.Subject = LCompany.Text & " " & LCity.Text & TypeofTerm
            Sendmail.Body = "Name=" & LCompany.Text & vbNewLine & "City=" & LCity.Text & vbNewLine & "Mobile=" & LPhone.Text
            Dim stream As New MemoryStream()

            Dim myStreamWriter As StreamWriter = New StreamWriter(stream)
            myStreamWriter.Write(TypeofLicence)

            ' Flush moves the writer's buffered text into the MemoryStream, and rewinding to 0
            ' lets the attachment read it from the start; skipping either step would attach an
            ' empty file.
            myStreamWriter.Flush()
            stream.Position = 0
            Dim Myattachment As Attachment
            Dim cd As System.Net.Mime.ContentType = New System.Net.Mime.ContentType("text/plain")
            Myattachment = New System.Net.Mail.Attachment(stream, cd)
            ' Company Acme on machine PC1 gives the file name Acme_Licence_PC1.ags.
            Myattachment.ContentDisposition.FileName = LCompany.Text & TypeofKey & "_" & My.Computer.Name & ".ags"
            ' Add the attachment
            For Id = 0 To 0
                Sendmail.Attachments.Add(Myattachment)
            Next
            Sendmail.DeliveryNotificationOptions = DeliveryNotificationOptions.OnFailure
            Sendmail.ReplyTo = New MailAddress(AC_SENDER)
            oMailer.Send(Sendmail)
            Try
                Sendmail.Attachments.Clear()
            Catch ex As Exception

            End Try

            stream.Close()
        Catch ex As Exception
            ' The error is caught here on the worker thread, so RunWorkerCompleted still shows
            ' "Email Sent" after a failed send.
            MsgBox(ex.ToString)
        End Try
    End Sub
    Private Sub BW1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BW1.RunWorkerCompleted
        Timer1.Enabled = False
        LabelName.Text = "Email Sent"
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        cnt += 1
        LabelName.Text = "Email Sending " & cnt

    End Sub
    Public Function MissingDetails() As String
        Dim VALUE As String = ""
        ' Only the first empty field, in the order company, city, mobile, is handled per call. A
        ' value entered here is saved to row id=1 and leaves VALUE empty, so the send goes ahead
        ' in the same click.
        If LCompany.Text = "" Then
            VALUE = "Company ;"
        ElseIf LCity.Text = "" Then
            Dim CheckData As String = InputBox("Enter City")
            Dim CTest As Double = Val(CheckData)
            If CTest.ToString.Length Then
                ' Single quotes are doubled before the text is placed inside the SQL string
                ' literal.
                Cmd_Execute("Update Master_company SET City='" & CheckData.Replace("'", "''") & "'  Where id=1")
                LCity.Text = CheckData
            Else
                VALUE = "Mobile "
            End If
        ElseIf LPhone.Text = "" Then
            Dim CheckData As String = InputBox("Enter Mobile No")
            Dim CTest As Double = Val(CheckData)
            ' The input is read as a number and must print as exactly 10 digits: 9876543210
            ' passes, while 0987654321 becomes 987654321 with 9 digits and is rejected.
            If CTest.ToString.Length = 10 Then
                Cmd_Execute("Update Master_company SET Mobile1='" & CheckData.Replace("'", "''") & "'  Where id=1")
                LPhone.Text = CheckData
            Else
                VALUE = "Mobile "
            End If
        End If

        If VALUE <> "" Then
            MsgBox(VALUE)
            Return VALUE
        Else
            Return ""
        End If
    End Function
    Private Sub BTN_AMC_Send_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_AMC_Send.Click
    End Sub
    Private Sub BTN_Impoty_AMC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Impoty_AMC.Click
    End Sub
    Public Sub Update_Data()
    End Sub
    Private Sub LICENSE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All three fields come from row id=1, the same row MissingDetails updates.
        LCompany.Text = SingleString("Select Name from Master_company Where id=1")
        LCity.Text = SingleString("Select City from Master_company Where id=1")
        LPhone.Text = SingleString("Select Mobile1 from Master_company Where id=1")
    End Sub
End Class
