''' <summary>
''' Runs Find Details end to end: each fact opens Dialog_Search from Mainform's menu, fills filters,
''' confirms, and reads the names in the frmReport that opens. The constructor resets the database,
''' sets the Login company and address, and stores Asha (ward 3, born 1990, income 12000), Ravi
''' (ward 3, 1960, 50000) and Mala (ward 4, 2010, no income).
''' </summary>
Public Class FindDetailsTests
    Implements IDisposable
    Private ReadOnly Main As New Mainform
    ''' <summary>Asha's completed years: she was born on 5 March 1990.</summary>
    Private ReadOnly AshaAge As Integer = Today.Year - 1990 - If(Today < New Date(Today.Year, 3, 5), 1, 0)

    Public Sub New()
        ResetDatabase()
        Sql("Update Login Set Company=@p0,Address1=@p1,Address2=@p2 Where ID=1", "Acme Hall", "1 Main Road", "Springfield")
        AddPerson("Asha", "Female", "3", New Date(1990, 3, 5), "12000")
        AddPerson("Ravi", "Male", "3", New Date(1960, 1, 2), "50000")
        AddPerson("Mala", "Female", "4", New Date(2010, 6, 7), "")
        Main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Dispose()
    End Sub

    Private Sub AddPerson(ByVal Name As String, ByVal Gender As String, ByVal Ward As String, ByVal Dob As Date, ByVal Income As String)
        ' IDNo is the row count plus one, so insert order gives Asha 1, Ravi 2 and Mala 3; all
        ' share the same address parts, with Place empty, and the same FamilyDetails.
        Sql("Insert Into Customer(IDNo,Name,Gender,WardNo,Dob,AnnualIncome,DoorNo,Street,Place,City,District,FamilyDetails) Values((Select Count(*)+1 from Customer),@p0,@p1,@p2,@p3,@p4,'7','Temple St','','Madurai','Madurai','Ravi-(F) ')", Name, Gender, Ward, Dob, Income)
    End Sub

    ''' <summary>Opens Find Details from Mainform's menu, fills the filters and presses OK; gives the report's names.</summary>
    Private Function Report(ByVal Fill As Action(Of Dialog_Search)) As String()
        Run(Sub() Main.FindDetailsMenu.PerformClick(), Sub(F)
                                                           Fill(CType(F, Dialog_Search))
                                                           ' The report opens only when the dialog returns OK,
                                                           ' so clicking Label1 must confirm it.
                                                           ClickOn(CType(F, Dialog_Search).Label1)
                                                       End Sub)
        ' Last, because each call adds another frmReport child.
        Return Main.MdiChildren.OfType(Of frmReport).Last().DS.Customer.Select(Function(R) R.Name).ToArray()
    End Function

    <Fact>
    Public Sub ReportListsTheCustomersMatchingEveryFilter()
        Assert.Equal({"Asha"}, Report(Sub(D)
                                          D.Gendertxt.Text = "Female"
                                          D.Wardtxt.Text = "3"
                                      End Sub))
        Dim View As frmReport = Main.MdiChildren.OfType(Of frmReport).Single()
        Dim Row As DataSet1.CustomerRow = View.DS.Customer(0)
        Assert.Equal("Acme Hall", View.Text)
        Assert.Same(View.DS.Customer, View.DGV.DataSource)
        ' Age is compared as text, hence CStr(AshaAge).
        Assert.Equal({"Acme Hall", "1 Main Road", "Springfield", "05/03/1990", CStr(AshaAge), "7, Temple St, 3, Madurai, Madurai", "Ravi-(F) ", "12000"},
                     {Row.Companyname, Row.Address1, Row.Address2, Row.DOB, Row.Age, Row.Address, Row.Family, Row.AnnualIncome})
        Assert.Equal(1L, Row.IDNo)
    End Sub

    <Fact>
    Public Sub AgeRangeKeepsTheAgesWithinIt()
        Assert.Equal({"Asha"}, Report(Sub(D)
                                          D.Agefromtxt.Text = CStr(AshaAge)
                                          ' Both bounds are inclusive; Ravi and Mala are far
                                          ' outside this one-year range.
                                          D.AgeTOtxt.Text = CStr(AshaAge + 1)
                                      End Sub))
    End Sub

    <Fact>
    Public Sub IncomeRangeComparesIncomesAsNumbers()
        ' As text, "12000" <= "9000" would hold; Mala passes the 9000 bound because her empty
        ' income casts to 0, while Asha's 12000 does not.
        Assert.Equal({"Ravi"}, Report(Sub(D) D.Incomefromtxt.Text = "20000"))
        Assert.Equal({"Mala"}, Report(Sub(D) D.Incometotxt.Text = "9000"))
    End Sub

    <Fact>
    Public Sub EmptyDialogListsEveryone()
        ' Empty text filters are '' and empty numbers NULL, so no row is filtered out.
        Assert.Equal({"Asha", "Ravi", "Mala"}, Report(Sub(D) Return))
    End Sub
End Class
