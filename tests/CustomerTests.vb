''' <summary>
''' Drives frmCustomer as a user would, through the child that Mainform's Customer menu opens. xUnit
''' builds a new instance for each fact, so each starts on a reset database with a new Mainform,
''' disposed afterwards. Helpers fill fields, pick the date of birth with the F5 picker, save, and
''' load customers back through the search; the facts then check stored rows by direct SQL, the
''' form's fields and grid, and the messages shown. Family links are inserted straight into
''' Relationship, except in the family details fact, which uses the form's own picker.
''' </summary>
Public Class CustomerTests
    Implements IDisposable
    Private ReadOnly Main As New Mainform
    Private ReadOnly C As frmCustomer

    ''' <summary>frmCustomer as Mainform's menu opens it, on a fresh database.</summary>
    Public Sub New()
        ResetDatabase()
        Main.Show()
        Main.CustomerMenu.PerformClick()
        ' Single fails unless the click opened exactly one frmCustomer; OfType skips the Homepage
        ' child opened on load.
        C = Main.MdiChildren.OfType(Of frmCustomer).Single()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Dispose()
    End Sub

    ''' <summary>
    ''' A handler for the frmDatesearch that F5 on the date field opens: it sets the calendar to D
    ''' and confirms with OK_Button.
    ''' </summary>
    Private Function PickDate(ByVal D As Date) As Action(Of Form)
        Return Sub(F)
                   CType(F, frmDatesearch).MCalender.Value = D
                   CType(F, frmDatesearch).OK_Button.PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' A blank bitmap saved as BMP, whose file grows with Size squared, so 500 pixels gives a far
    ''' larger file than 16 or 20; the same Size reuses one temp name.
    ''' </summary>
    Private Function MakePicture(ByVal Size As Integer) As String
        Dim Path As String = IO.Path.Combine(IO.Path.GetTempPath(), "pelmerel-photo-" & Size & ".bmp")
        Using B As New Drawing.Bitmap(Size, Size)
            B.Save(Path, Drawing.Imaging.ImageFormat.Bmp)
        End Using
        Return Path
    End Function

    Private Sub Save()
        Run(Sub() ClickOn(C.BTNSave))
    End Sub

    ''' <summary>Saves a customer through the form and gives its ID.</summary>
    Private Function AddCustomer(ByVal Name As String, Optional ByVal Dob As Date? = Nothing, Optional ByVal Gender As String = "") As Integer
        C.Nametxt.Text = Name
        C.Gendertxt.Text = Gender
        ' The date of birth is entered only through the picker; without Dob the field stays empty
        ' and Dob is stored as NULL.
        If Dob.HasValue Then Run(Sub() Press(C.Dateofbirthtxt, Keys.F5), PickDate(Dob.Value))
        Save()
        ' Finds the row by name, so names must differ within a fact; Rows(0) fails where nothing
        ' was stored.
        Return CInt(Sql("Select ID from Customer Where Name=@p0", Name).Rows(0)(0))
    End Function

    ''' <summary>Ravi, with no date of birth, and Asha, whose father he is; gives Asha's ID.</summary>
    Private Function AddAshaWithFatherRavi() As Integer
        Dim Ravi As Integer = AddCustomer("Ravi")
        Dim Asha As Integer = AddCustomer("Asha")
        Sql("Insert Into Relationship(Customer,RelationID,Relationship) Values(@p0,@p1,'Father')", Asha, Ravi)
        Return Asha
    End Function

    Private Sub Load(ByVal Name As String)
        ' Name is typed into the search, so a prefix finds the row too: Load("As") loads Asha.
        Run(Sub() ClickOn(C.BTNSearch), Pick(Name))
    End Sub

    <Fact>
    Public Sub NewEmptiesEveryFieldAndPreviewsTheNextIdNo()
        AddCustomer("Asha")
        Load("Asha")
        C.Phonetxt.Text = "123"
        ClickOn(C.BTN_New)
        Assert.Equal("", C.Nametxt.Text & C.Phonetxt.Text & C.Dateofbirthtxt.Text & C.Nametxt.Tag)
        Assert.Equal(0, C.DGV.Rows.Count)
        Assert.Equal("2", C.IDNotxt.Text)
    End Sub

    <Fact>
    Public Sub SaveStoresEveryFieldAndClearsTheForm()
        C.Nametxt.Text = "Asha"
        C.Phonetxt.Text = "98450"
        C.Streettxt.Text = "Temple St"
        C.AnnualIncometxt.Text = "12000"
        Run(Sub() Press(C.Dateofbirthtxt, Keys.F5), PickDate(New Date(1990, 3, 5)))
        Save()
        Assert.Equal({"Stored Successfully"}, Messages)
        Dim Row As DataRow = Sql("Select * from Customer").Rows(0)
        Assert.Equal({"Asha", "98450", "Temple St", "12000", "Customer"}, {Row("Name"), Row("Phone"), Row("Street"), Row("AnnualIncome"), Row("Parent")})
        Assert.Equal(New Date(1990, 3, 5), Row("Dob"))
        Assert.Equal(Today, Row("Date"))
        ' Row values are boxed, so their types must match as well: IDNo comes back as a Long,
        ' hence 1L.
        Assert.Equal(1L, Row("IDNo"))
        Assert.Equal("", C.Nametxt.Text & C.Streettxt.Text)
    End Sub

    <Fact>
    Public Sub SaveRefusesANameOfOnlySpaces()
        C.Nametxt.Text = "   "
        Save()
        Assert.Equal({"Invalid Name"}, Messages)
        Assert.Equal(0, Sql("Select * from Customer").Rows.Count)
    End Sub

    <Fact>
    Public Sub SearchLoadsTheChosenCustomerWithPhotoDateAndFamily()
        Dim Ravi As Integer = AddCustomer("Ravi", New Date(1960, 1, 2), "Male")
        C.Nametxt.Text = "Asha"
        C.Citytxt.Text = "Madurai"
        Run(Sub() ClickOn(C.Phototxt), ChooseFile(MakePicture(20)))
        Run(Sub() Press(C.Dateofbirthtxt, Keys.F5), PickDate(New Date(1990, 3, 5)))
        Save()
        Dim Asha As Integer = CInt(Sql("Select ID from Customer Where Name='Asha'").Rows(0)(0))
        Sql("Insert Into Relationship(Customer,RelationID,Relationship) Values(@p0,@p1,'Father')", Asha, Ravi)
        Load("As")
        Assert.Equal(Asha, Val(C.Nametxt.Tag))
        Assert.Equal({"Asha", "Madurai", "05/03/1990"}, {C.Nametxt.Text, C.Citytxt.Text, C.Dateofbirthtxt.Text})
        Assert.Equal(20, C.Photo.Image.Width)
        Assert.Equal({"Ravi", "Father", "Male"}, {C.DGV.Rows(0).Cells(C.FName.Name).Value, C.DGV.Rows(0).Cells(C.FRelation.Name).Value, C.DGV.Rows(0).Cells(C.FGender.Name).Value})
    End Sub

    <Fact>
    Public Sub UpdateStoresTheChangesAndTheFamilySummary()
        Dim Asha As Integer = AddAshaWithFatherRavi()
        Load("Asha")
        C.Phonetxt.Text = "555"
        Save()
        Dim Row As DataRow = Sql("Select * from Customer Where ID=@p0", Asha).Rows(0)
        ' Ravi as Father gives the family summary "Ravi-(F) ", trailing space included; two rows
        ' in all show that the update changed Asha's row rather than adding one.
        Assert.Equal({"555", "Ravi-(F) "}, {Row("Phone"), Row("FamilyDetails")})
        Assert.Equal(2, Sql("Select * from Customer").Rows.Count)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheLoadedCustomerAfterConfirmation()
        AddCustomer("Asha")
        Load("Asha")
        ' The confirmation, answered Yes by Reply, names the loaded customer.
        Run(Sub() ClickOn(C.BTN_Delete), Reply(DialogResult.Yes))
        Assert.Equal({"Confirm To Delete Asha?"}, Messages)
        Assert.Equal(0, Sql("Select * from Customer").Rows.Count)
        Assert.Equal("", C.Nametxt.Text & C.Nametxt.Tag)
    End Sub

    <Fact>
    Public Sub ChosenPhotoPreviewsAndIsStored()
        Dim File As String = MakePicture(16)
        C.Nametxt.Text = "Asha"
        Run(Sub() ClickOn(C.Phototxt), ChooseFile(File))
        ' Choosing only previews the file by its path; Save then stores its exact bytes.
        Assert.Equal(File, C.Photo.ImageLocation)
        Save()
        Assert.Equal(IO.File.ReadAllBytes(File), Sql("Select Photo from Customer").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub SaveShowsTheErrorWhereThePhotoCannotBeRead()
        Dim File As String = MakePicture(16)
        C.Nametxt.Text = "Asha"
        Run(Sub() ClickOn(C.Phototxt), ChooseFile(File))
        ' The file is deleted after being chosen, so reading it in Save fails: the one message
        ' names the file, and the form keeps its fields.
        IO.File.Delete(File)
        Save()
        Assert.Contains(File, Assert.Single(Messages))
        Assert.Equal("Asha", C.Nametxt.Text)
    End Sub

    <Fact>
    Public Sub PhotoOverTheSizeLimitIsNotStored()
        C.Nametxt.Text = "Asha"
        Run(Sub() ClickOn(C.Phototxt), ChooseFile(MakePicture(500)))
        ' The picture is refused but the customer is still stored: one message besides "Stored
        ' Successfully", and a NULL Photo.
        Save()
        Assert.Contains("Stored Successfully", Messages)
        Assert.Equal(2, Messages.Count)
        Assert.IsType(Of DBNull)(Sql("Select Photo from Customer").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub CustomerWithoutDateOfBirthIsStoredAndLoadedWithoutOne()
        AddAshaWithFatherRavi()
        Assert.IsType(Of DBNull)(Sql("Select Dob from Customer Where Name='Ravi'").Rows(0)(0))
        Load("Asha")
        Assert.Equal("", C.Dateofbirthtxt.Text)
        Assert.Equal("Ravi", C.DGV.Rows(0).Cells(C.FName.Name).Value)
        ' Ravi has no Dob, so his age in Asha's family grid is NULL rather than a number.
        Assert.IsType(Of DBNull)(C.DGV.Rows(0).Cells(C.FAge.Name).Value)
    End Sub

    <Fact>
    Public Sub F5PickersFillTheFieldFromFixedListsAndExistingValues()
        Sql("Insert Into Customer(Name,JobStatus) Values('A','Teacher'),('B','Tailor'),('C','Driver')")
        ' Two fixed blood groups contain "AB", and the one picked is AB+. Job statuses come from
        ' stored rows, where only Tailor contains "ai".
        Run(Sub() Press(C.BloodGrouptxt, Keys.F5), Pick("AB", Sub(S) Assert.Equal(2, S.DGV.Rows.Count)))
        Assert.Equal("AB+", C.BloodGrouptxt.Text)
        Run(Sub() Press(C.Jobstatustxt, Keys.F5), Pick("ai", Sub(S) Assert.Equal(1, S.DGV.Rows.Count)))
        Assert.Equal("Tailor", C.Jobstatustxt.Text)
        Run(Sub() Press(C.Dateofbirthtxt, Keys.F5), PickDate(New Date(2001, 12, 31)))
        Assert.Equal("31/12/2001", C.Dateofbirthtxt.Text)
    End Sub

    <Fact>
    Public Sub EnterMovesOnAndTheFocusedFieldIsHighlighted()
        C.Phonetxt.Focus()
        Assert.Equal(Drawing.Color.Orange, C.Phonetxt.BackColor)
        Assert.Equal(Drawing.Color.White, C.Phonetxt.ForeColor)
        C.Nametxt.Focus()
        ' Enter moves to the next field, Nametxt to Fathernametxt; leaving a field restores a
        ' white back and black text.
        Press(C.Nametxt, Keys.Enter)
        Assert.True(C.Fathernametxt.Focused)
        Assert.Equal(Drawing.Color.White, C.Nametxt.BackColor)
        Assert.Equal(Drawing.Color.Black, C.Nametxt.ForeColor)
        ' PP1's region has rounded corners: its top-centre point is inside it, the corner point
        ' (0,0) outside.
        Assert.True(C.PP1.Region.IsVisible(C.PP1.Width \ 2, 0))
        Assert.False(C.PP1.Region.IsVisible(0, 0))
    End Sub

    <Fact>
    Public Sub FamilyDetailsRefusesUnsavedSelfAndRepeatedPairs()
        Run(Sub() ClickOn(C.AddFamilyDetailstxt))
        Assert.Equal({"Save Current Record And Update Family"}, Messages)
        AddCustomer("Ravi", New Date(1960, 1, 1), "Male")
        AddCustomer("Asha")
        Load("Asha")
        Run(Sub() ClickOn(C.AddFamilyDetailstxt), Pick("Asha"))
        Assert.Equal({"Not Allowed To Store Current Record "}, Messages)
        ' The second Pick chooses the relation; "Fa" finds Father.
        Run(Sub() ClickOn(C.AddFamilyDetailstxt), Pick("Ravi"), Pick("Fa"))
        Assert.Equal({"Ravi", "Father", "Male"}, {C.DGV.Rows(0).Cells(C.FName.Name).Value, C.DGV.Rows(0).Cells(C.FRelation.Name).Value, C.DGV.Rows(0).Cells(C.FGender.Name).Value})
        ' Born 1 January, Ravi has had his birthday by any day of the year, so his age is
        ' Today.Year - 1960, given as a Long.
        Assert.Equal(CLng(Today.Year - 1960), C.DGV.Rows(0).Cells(C.FAge.Name).Value)
        Run(Sub() ClickOn(C.AddFamilyDetailstxt), Pick("Ravi"))
        ' Ravi is already linked, so this second link is refused and Relationship keeps one row.
        Assert.Equal({"Already Exist"}, Messages)
        Assert.Equal(1, Sql("Select * from Relationship").Rows.Count)
    End Sub
End Class
