''' <summary>
''' Checks the licence form against a database reset before each test. Tests set the company row
''' with Sql and click the form's buttons, and Run answers the dialogs each click opens. They then
''' check the message box texts, the exported file, the stored security value, the saved row and the
''' mail on the server.
''' </summary>
Public Class LicenceTests
    Private Const MailApi As String = "http://127.0.0.1:5080/api/messages"

    ''' <summary>
    ''' xUnit makes a new instance for each test, so every test starts from a fresh database.
    ''' </summary>
    Public Sub New()
        ResetDatabase()
    End Sub

    ''' <summary>Opens LICENSE as the start does where no licence is stored (though not modally), runs Act on it and closes it.</summary>
    Private Sub OnLicence(ByVal Act As Action(Of LICENSE))
        ' Using disposes the form after Act, also when an assertion inside Act throws.
        Using L As New LICENSE
            L.Show()
            Act(L)
        End Using
    End Sub

    Private Sub SetCompany(ByVal Name As String, ByVal City As String, ByVal Mobile As String)
        Sql("Update Master_company Set Name=@p0,City=@p1,Mobile1=@p2 Where id=1", Name, City, Mobile)
    End Sub

    <Fact>
    Public Sub LicenceShowsTheCompanyDetails()
        SetCompany("Acme Hall", "Madurai", "9876543210")
        OnLicence(Sub(L) Assert.Equal({"Acme Hall", "Madurai", "9876543210"}, {L.LCompany.Text, L.LCity.Text, L.LPhone.Text}))
    End Sub

    <Fact>
    Public Sub ExportWritesThisComputersKey()
        Dim File As String = IO.Path.Combine(IO.Path.GetTempPath(), "pelmerel-key.dll")
        ' Deleted first so that the assertion can only read what the export wrote.
        IO.File.Delete(File)
        OnLicence(Sub(L) Run(Sub() ClickOn(L.BTN_EXPORT_LicenceKEY), ChooseFile(File)))
        Assert.Equal(Sys_Security(), IO.File.ReadAllText(File))
    End Sub

    <Fact>
    Public Sub ImportRefusesAnyOtherFileAndStoresNothing()
        Dim File As String = IO.Path.Combine(IO.Path.GetTempPath(), "pelmerel-wrong.dll")
        ' The file holds exactly the text that export writes, yet the import must still refuse it.
        IO.File.WriteAllText(File, Sys_Security())
        OnLicence(Sub(L) Run(Sub() ClickOn(L.BTN_Import_LicenceKey), ChooseFile(File)))
        Assert.Equal({"Invalid File Try Again!"}, Messages)
        Assert.NotEqual(Get_Security(Sys_Security()), ReadSecurity())
    End Sub

    <Fact>
    Public Sub MissingDetailsAsksForWhatIsMissingOneFieldAtATime()
        OnLicence(Sub(L)
                      Run(Sub() Assert.Equal("Company ;", L.MissingDetails()))
                      Assert.Equal({"Company ;"}, Messages)
                      L.LCompany.Text = "Acme Hall"
                      ' Once Company is filled, the missing City is asked for through an input
                      ' box, and answering it gives an empty result.
                      Run(Sub() Assert.Equal("", L.MissingDetails()), Type("Madurai"))
                      ' A five-digit mobile answer still yields Mobile, while the ten-digit answer
                      ' on the next line gives an empty result.
                      Run(Sub() Assert.Equal("Mobile ", L.MissingDetails()), Type("98765"))
                      Run(Sub() Assert.Equal("", L.MissingDetails()), Type("9876543210"))
                  End Sub)
        Dim Row As DataRow = Sql("Select City,Mobile1 from Master_company Where id=1").Rows(0)
        Assert.Equal({"Madurai", "9876543210"}, {Row("City"), Row("Mobile1")})
    End Sub

    <Fact>
    Public Sub LicenceRequestMailReachesTheServerWithTheKeyAttached()
        SetCompany("Acme Hall", "Madurai", "9876543210")
        Dim Web As New Net.WebClient
        ' Emptying the server first makes the first id in the later listing this test's message.
        Web.UploadString(MailApi & "/*", "DELETE", "")
        Dim Labels As New List(Of String)
        OnLicence(Sub(L)
                      ClickOn(L.BTN_send_license_via_internet)
                      Dim Start As Date = Now
                      ' Polls for up to 60 seconds, pumping window messages so that the label can
                      ' change, and records each distinct text the label shows.
                      While L.LabelName.Text <> "Email Sent" AndAlso (Now - Start).TotalSeconds < 60
                          If Not Labels.Contains(L.LabelName.Text) Then Labels.Add(L.LabelName.Text)
                          Application.DoEvents()
                          Threading.Thread.Sleep(20)
                      End While
                      Assert.Equal("Email Sent", L.LabelName.Text)
                  End Sub)
        Assert.Contains("Email Sending 1", Labels)
        Dim Id As String = Text.RegularExpressions.Regex.Match(Web.DownloadString(MailApi), """id"":""([^""]+)""").Groups(1).Value
        Dim Message As String = Web.DownloadString(MailApi & "/" & Id)
        Assert.Contains("""subject"":""Acme Hall Madurai Licence""", Message)
        Assert.Contains("""fileName"":""Acme Hall_Licence_" & My.Computer.Name & ".ags""", Message)
        ' CR characters are removed and the body is trimmed, so only the LF-separated lines are
        ' compared.
        Assert.Equal("Name=Acme Hall" & vbLf & "City=Madurai" & vbLf & "Mobile=9876543210", Web.DownloadString(MailApi & "/" & Id & "/plaintext").Replace(vbCr, "").Trim())
    End Sub
End Class
