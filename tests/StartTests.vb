''' <summary>
''' Checks start-up without a licence, the main window's homepage and menus, statement failures in
''' the data layer, and the search dialog's filtering. Each test resets the database itself, and Run
''' answers the modal dialogs that open.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartWithoutLicenceShowsLicenceAndEndsWhenItIsClosed()
        ResetDatabase()
        ' Precondition: the fresh database holds no security value for this computer.
        Assert.NotEqual(Get_Security(Sys_Security()), ReadSecurity())
        Dim Shown As Form = Nothing
        ' Mainforms are counted before the call, so the check compares counts and not an absolute
        ' number.
        Dim Opened As Integer = Application.OpenForms.OfType(Of Mainform).Count
        Run(Sub() Program.Main(), Sub(F)
                                      Shown = F
                                      F.Close()
                                  End Sub)
        Assert.IsType(Of LICENSE)(Shown)
        ' Closing the licence form ends Main without leaving a new Mainform open.
        Assert.Equal(Opened, Application.OpenForms.OfType(Of Mainform).Count)
    End Sub

    <Fact>
    Public Sub MainformShowsHomepageWithLoginRowAndGivesCompany()
        ResetDatabase()
        Sql("Update Login Set Company=@p0,Address1=@p1 Where ID=1", "Acme Hall", "1 Main Road")
        Using M As New Mainform
            M.Show()
            Dim Home As Homepage = M.MdiChildren.OfType(Of Homepage).Single()
            ' The title joins the Login row's Company and Address1 with " - ".
            Assert.Equal("Acme Hall - 1 Main Road", Home.TitleStr.Text)
            Assert.Equal("Acme Hall", M.Company)
            M.CustomerMenu.PerformClick()
            Assert.Single(M.MdiChildren.OfType(Of frmCustomer))
            ' Clicking Label2 is the only answer to the dialog, and afterwards no frmReport child
            ' is expected.
            Run(Sub() M.FindDetailsMenu.PerformClick(), Sub(F)
                                                      Assert.IsType(Of Dialog_Search)(F)
                                                      ClickOn(CType(F, Dialog_Search).Label2)
                                                  End Sub)
            Assert.Empty(M.MdiChildren.OfType(Of frmReport))
        End Using
    End Sub

    <Fact>
    Public Sub FailedStatementShowsTheDatabaseErrorAndGivesFalse()
        ResetDatabase()
        ' A failing statement gives False and exactly one message that contains the missing
        ' table's name.
        Run(Sub() Assert.False(General_Class.Cmd_Execute("Insert Into Nowhere(ID) Values(1)")))
        Assert.Contains("Nowhere", Assert.Single(Messages))
        Run(Sub() Assert.True(General_Class.Cmd_Execute("Update Login Set Company=N'Acme' Where ID=1")))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub SearchListsRowsStartingWithTypedTextAndFillsTheChoice()
        ResetDatabase()
        Sql("Insert Into Customer(Name,Gender) Values(@p0,@p1),(@p2,@p3)", "Asha", "Female", "Ravi", "Male")
        Using D As New Dialog_Search
            D.Show()
            ' Typing "Fe" lists 1 of the 2 rows, Female, and Enter copies it into Gendertxt.
            Run(Sub() ClickOn(D.SGender), Pick("Fe", Sub(S) Assert.Equal(1, S.DGV.Rows.Count)))
            Assert.Equal("Female", D.Gendertxt.Text)
            ' Reopened with nothing typed, the search lists both rows, and Escape keeps the
            ' earlier choice.
            Run(Sub() ClickOn(D.SGender), Sub(F)
                                              Assert.Equal(2, CType(F, frmSEARCH).DGV.Rows.Count)
                                              Press(F, Keys.Escape)
                                          End Sub)
            Assert.Equal("Female", D.Gendertxt.Text)
        End Using
    End Sub
End Class
