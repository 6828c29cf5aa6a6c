''' <summary>
''' The find-details report: the customers that match every filled filter of Dialog_Search, in
''' DataSet1.Customer, shown in a grid.
''' </summary>
Public Class frmReport
    ''' <summary>
    ''' Filled by LoadReport; the grid binds DS.Customer itself.
    ''' </summary>
    Public DS As New DataSet1

    ''' <summary>The completed years from Dob to today.</summary>
    Private Const Age As String = "(DATEDIFF(YEAR,Dob,GETDATE())-CASE WHEN DATEADD(YEAR,DATEDIFF(YEAR,Dob,GETDATE()),Dob)>GETDATE() THEN 1 ELSE 0 END)"

    ''' <summary>
    ''' Age: DATEDIFF counts year boundaries, less 1 while this year's birthday is still ahead; born
    ''' 5 March 1990, on 1 March thirty years later that is 30 - 1 = 29. Empty numeric filters reach
    ''' the query as NULL through Number, and AnnualIncome is cast to FLOAT so that 9000 counts as
    ''' below 12000, which it would not as text.
    ''' </summary>
    Public Sub LoadReport(ByVal D As Dialog_Search)
        ' A filter left empty does not restrict; the age is counted as LoadRelation counts it.
        Dim DT As DataTable = General_Class.Get_Datatable("Select IDNo,Name,Fathername,Dob,Gender,Bloodgroup,DoorNo,Street,WardNo,Place,City,District,AadharNo,Maritalstatus,WorkStatus,Physicalstatus,JobStatus,AnnualIncome,Remarks,FamilyDetails,Photo," & Age & " as Age from Customer " &
            "Where (@IDNo='' Or IDNo=@IDNo) And (@Ward='' Or WardNo=@Ward) And (@Street='' Or Street=@Street) And (@Gender='' Or Gender=@Gender) And (@Disability='' Or Physicalstatus=@Disability) And (@Father='' Or Fathername=@Father) And (@Work='' Or WorkStatus=@Work) And (@Blood='' Or Bloodgroup=@Blood) " &
            "And (@AgeFrom Is Null Or " & Age & ">=@AgeFrom) And (@AgeTo Is Null Or " & Age & "<=@AgeTo) And (@IncomeFrom Is Null Or CAST(AnnualIncome AS FLOAT)>=@IncomeFrom) And (@IncomeTo Is Null Or CAST(AnnualIncome AS FLOAT)<=@IncomeTo)",
            New Dictionary(Of String, Object) From {{"@IDNo", D.IDtxt.Text}, {"@Ward", D.Wardtxt.Text}, {"@Street", D.Streettxt.Text}, {"@Gender", D.Gendertxt.Text}, {"@Disability", D.Disabilitytxt.Text}, {"@Father", D.Fathertxt.Text}, {"@Work", D.Workstatustxt.Text}, {"@Blood", D.Bloodgrouptxt.Text},
                {"@AgeFrom", Number(D.Agefromtxt.Text)}, {"@AgeTo", Number(D.AgeTOtxt.Text)}, {"@IncomeFrom", Number(D.Incomefromtxt.Text)}, {"@IncomeTo", Number(D.Incometotxt.Text)}})
        ' Needs a Login row with ID 1; its company and address lines go into every report row.
        Dim Login As DataRow = General_Class.Get_Datatable("Select Company,Address1,Address2 from Login Where ID=1").Rows(0)
        For Each R As DataRow In DT.Rows
            Dim Row As DataSet1.CustomerRow = DS.Customer.NewCustomerRow()
            ' Copies the columns whose names the query shares with DS.Customer; Family and Address
            ' have no such column and are set below.
            For Each Column As DataColumn In DS.Customer.Columns
                If DT.Columns.Contains(Column.ColumnName) Then Row(Column) = R(Column.ColumnName)
            Next
            Row("Companyname") = Login("Company") : Row("Address1") = Login("Address1") : Row("Address2") = Login("Address2")
            ' Day/month/year text, e.g. "05/03/1990"; a NULL Dob skips this line.
            If Not IsDBNull(R("Dob")) Then Row.DOB = Format(R("Dob"), "dd/MM/yyyy")
            ' Joins the non-empty parts, NULL counting as empty: 7, Temple St, 3, an empty Place,
            ' Madurai, Madurai give "7, Temple St, 3, Madurai, Madurai".
            Row.Address = String.Join(", ", {R("DoorNo"), R("Street"), R("WardNo"), R("Place"), R("City"), R("District")}.Select(Function(V) Convert.ToString(V)).Where(Function(V) V <> ""))
            Row("Family") = R("FamilyDetails")
            DS.Customer.AddCustomerRow(Row)
        Next
        Text = Convert.ToString(Login("Company"))
        DGV.DataSource = DS.Customer
    End Sub

    ''' <summary>The typed number, or NULL where the field is empty.</summary>
    Private Function Number(ByVal Value As String) As Object
        ' An empty or blank field gives DBNull, which switches that bound off; otherwise Val reads
        ' the leading number, "20000" giving 20000.
        If Value.Trim = "" Then Return DBNull.Value
        Return Val(Value)
    End Function
End Class
