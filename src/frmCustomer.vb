''' <summary>
''' A Windows Forms editor for rows of the Customer table. The user can type into each entry box,
''' press F5 to pick a value from a frmSEARCH or frmDatesearch dialog, or load an existing customer
''' through a search. BTNSave then writes the record with SQL built by string concatenation and run
''' through General_Class. Nametxt.Tag holds the database ID of the loaded record, and the save,
''' delete and family steps all depend on it: empty means a new record, because Val reads it as 0.
''' Dateofbirthtxt shows the date as dd/MM/yyyy and keeps an MM/dd/yyyy copy in its Tag for SQL,
''' while DGV lists the Relationship rows and builds a family summary string.
''' </summary>
Public Class frmCustomer
    Private Mode As String = "NEW"

    ''' <summary>
    ''' One handler serves all nineteen entry boxes. Enter moves focus on, and F5 opens a picker
    ''' chosen by the sender's control name, whose choice replaces the box text.
    ''' </summary>
    Private Sub key_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Nametxt.KeyDown, Fathernametxt.KeyDown, DoorNotxt.KeyDown, Streettxt.KeyDown, Citytxt.KeyDown, Districttxt.KeyDown, WardNotxt.KeyDown, Placetxt.KeyDown, BloodGrouptxt.KeyDown, Workstatustxt.KeyDown, MaritalStatustxt.KeyDown, Jobstatustxt.KeyDown, Physicalstatustxt.KeyDown, AadharNotxt.KeyDown, Phonetxt.KeyDown, AnnualIncometxt.KeyDown, Remarkstxt.KeyDown, Dateofbirthtxt.KeyDown, Gendertxt.KeyDown

        ' The arguments are forward, tab stops only, nested and wrap, so pressing Enter on the
        ' last box in tab order wraps to the first.
        If e.KeyCode = Keys.Enter Then SelectNextControl(sender, True, True, True, True)
        If e.KeyCode = Keys.F5 Then
            Select Case CType(sender, TextBox).Name

                Case Gendertxt.Name
                    ' Every picker query returns Id and Data columns, and Id is fixed at 0 because
                    ' only SelectedValue is read back. This query has no Like filter, so both
                    ' options are always listed.
                    Dim F As New frmSEARCH With {.Query = "Select 0 as Id,Data from (Select 'Male' as Data Union All Select 'Female' as Gender)T "}
                    If F.ShowDialog = Windows.Forms.DialogResult.OK Then CType(sender, TextBox).Text = F.SelectedValue


                Case BloodGrouptxt.Name
                    ' SQL takes the column names of a UNION from the first SELECT, so the later
                    ' 'as Gender' aliases have no effect and the column stays Data. The 'X%'
                    ' filter matches on prefix.
                    Dim F As New frmSEARCH With {.Query = "Select 0 as Id,Data from (Select 'A+' as Data Union All Select 'B+' as Gender Union All Select 'AB+' as Gender Union All Select 'O+' as Gender Union All Select 'A-' as Gender Union All Select 'B-' as Gender Union All Select 'AB-' as Gender Union All Select 'O-' as Gender)T Where Data Like '#values#%' "}
                    If F.ShowDialog = Windows.Forms.DialogResult.OK Then CType(sender, TextBox).Text = F.SelectedValue

                Case Workstatustxt.Name
                    Dim F As New frmSEARCH With {.Query = "Select 0 as Id,Data from (Select 'Government Job' as Data Union All Select 'Private Job' as BloodGroup Union All Select 'Foreign Job' as BloodGroup Union All Select 'Own Business' as BloodGroup Union All Select 'Student' as BloodGroup )T Where Data Like '#values#%' "}
                    If F.ShowDialog = Windows.Forms.DialogResult.OK Then CType(sender, TextBox).Text = F.SelectedValue


                Case Jobstatustxt.Name
                    ' This list is drawn from Jobstatus values already saved in Customer, so it
                    ' grows with the data. The '%X%' filter matches anywhere in the text, not only
                    ' at the start.
                    Dim F As New frmSEARCH With {.Query = "Select 0 as Id,Data from (Select  Distinct(Jobstatus) as Data from Customer)T Where Data Like '%#values#%'"}
                    If F.ShowDialog = Windows.Forms.DialogResult.OK Then CType(sender, TextBox).Text = F.SelectedValue

                Case Physicalstatustxt.Name
                    Dim F As New frmSEARCH With {.Query = "Select 0 as Id,Data from (Select 'Yes' as Data Union All Select 'No' as Gender)T "}
                    If F.ShowDialog = Windows.Forms.DialogResult.OK Then CType(sender, TextBox).Text = F.SelectedValue

                Case MaritalStatustxt.Name
                    ' Marital status offers the same Yes/No pair as physical status.
                    Dim F As New frmSEARCH With {.Query = "Select 0 as Id,Data from (Select 'Yes' as Data Union All Select 'No' as Gender)T "}
                    If F.ShowDialog = Windows.Forms.DialogResult.OK Then CType(sender, TextBox).Text = F.SelectedValue

                Case Dateofbirthtxt.Name
                    Dim F As New frmDatesearch
                    ' The display text and the Tag use different orders. For example, 5 March 2001
                    ' gives Text "05/03/2001" and Tag "03/05/2001". BTNSave_Click reads only the
                    ' Tag, so a date typed by hand without the picker does not reach the database.
                    If F.ShowDialog = Windows.Forms.DialogResult.OK Then CType(sender, TextBox).Text = Format(F.MCalender.Value, "dd/MM/yyyy") : CType(sender, TextBox).Tag = Format(F.MCalender.Value, "MM/dd/yyyy")

                Case Else
                    ' The column name comes from the control name with "txt" removed, so Streettxt
                    ' queries Street and AadharNotxt queries AadharNo. Any box that reaches this
                    ' case must be named after its Customer column.
                    Dim F As New frmSEARCH With {.Query = "Select 0 as Id,Data from (Select  Distinct(" & CType(sender, TextBox).Name.Replace("txt", "") & ") as Data from Customer)T Where Data Like '%#values#%'"}
                    If F.ShowDialog = Windows.Forms.DialogResult.OK Then CType(sender, TextBox).Text = F.SelectedValue

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Colours are set through late binding on Object. Any failure is swallowed, so focus changes
    ''' never raise errors; key_Leave restores the colours.
    ''' </summary>
    Private Sub key_Enter(sender As Object, e As System.EventArgs) Handles Nametxt.Enter, Fathernametxt.Enter, DoorNotxt.Enter, Streettxt.Enter, Citytxt.Enter, Districttxt.Enter, WardNotxt.Enter, Placetxt.Enter, BloodGrouptxt.Enter, Workstatustxt.Enter, MaritalStatustxt.Enter, Jobstatustxt.Enter, Physicalstatustxt.Enter, AadharNotxt.Enter, Phonetxt.Enter, AnnualIncometxt.Enter, Remarkstxt.Enter, Dateofbirthtxt.Enter, Gendertxt.Enter

        Try
            sender.Backcolor = Color.Orange
            sender.Forecolor = Color.White
        Catch ex As Exception

        End Try
    End Sub
    Private Sub key_Leave(sender As Object, e As System.EventArgs) Handles Nametxt.Leave, Fathernametxt.Leave, DoorNotxt.Leave, Streettxt.Leave, Citytxt.Leave, Districttxt.Leave, WardNotxt.Leave, Placetxt.Leave, BloodGrouptxt.Leave, Workstatustxt.Leave, MaritalStatustxt.Leave, Jobstatustxt.Leave, Physicalstatustxt.Leave, AadharNotxt.Leave, Phonetxt.Leave, AnnualIncometxt.Leave, Remarkstxt.Leave, Dateofbirthtxt.Leave, Gendertxt.Leave
        Try
            sender.ForeColor = Color.Black
            sender.Backcolor = Color.White
        Catch ex As Exception

        End Try
    End Sub
    Private Sub frmCustomer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form opens blank, with the next IDNo already shown.
        CLEAR()
    End Sub

    Private Sub frmCustomer_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Try
            ' Focus is set here rather than in Load because a control cannot take focus before the
            ' form is visible.
            Nametxt.Focus()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs)
        Try
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
        End Try

    End Sub
    Private Sub Cancel_Button_Click_1(sender As System.Object, e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub BTNSave_Click(sender As Object, e As EventArgs) Handles BTNSave.Click
        Try
            ' A name made only of spaces is rejected before any SQL is built.
            If Nametxt.Text.Replace(" ", "") = "" Then MsgBox("Invalid Name") : Exit Sub
            ' AccessibleName carries the Dob SQL fragment, either the bare literal NULL or a
            ' quoted MM/dd/yyyy string such as '03/05/2001'. The INSERT and UPDATE below both
            ' splice it in without extra quotes.
            If Dateofbirthtxt.Tag = "" Then Dateofbirthtxt.AccessibleName = "NULL" Else Dateofbirthtxt.AccessibleName = "'" & Dateofbirthtxt.Tag & "'"
            Dim Result As Boolean = False
            ' An empty Tag, set by CLEAR, gives Val 0 and takes the insert path. A loaded record's
            ' ID takes the update path.
            If Val(Nametxt.Tag) = 0 Then
                ' IDNo is worked out again at save time, replacing the value CLEAR showed earlier.
                ' For example, a current maximum of 41 gives 42.
                IDNotxt.Text = General_Class.SingleInteger("Select Max(Idno) from customer") + 1

                ' Date is today's date in MM/dd/yyyy form and Parent is the literal 'Customer'.
                ' Each text value has its single quotes doubled, so O'Neil becomes N'O''Neil'.
                ' FamilyDetails is left out here because relations can only be added once the
                ' record has an ID.
                Result = General_Class.Cmd_Execute("Insert Into Customer(IDNo,[Date]	,[Parent]	,[Name]	,[Phone]	,[Fathername]	,[Dob]	,[Gender]	,[Bloodgroup]	,[DoorNo]	,[Street]	,[WardNo]	,[Place]	,[City]	,[District]	,[AadharNo]	,[Maritalstatus]	,[WorkStatus]	,[Physicalstatus]	,[JobStatus]	,[AnnualIncome]	,[Remarks]	)Values(N'" & Val(IDNotxt.Text) & "',N'" & Format(Now.Date, "MM/dd/yyyy") & "','Customer',N'" & Nametxt.Text.Replace("'", "''") & "',N'" & Phonetxt.Text.Replace("'", "''") & "',N'" & Fathernametxt.Text.Replace("'", "''") & "'," & Dateofbirthtxt.AccessibleName & ",N'" & Gendertxt.Text.Replace("'", "''") & "',N'" & BloodGrouptxt.Text.Replace("'", "''") & "',N'" & DoorNotxt.Text.Replace("'", "''") & "',N'" & Streettxt.Text.Replace("'", "''") & "',N'" & WardNotxt.Text.Replace("'", "''") & "',N'" & Placetxt.Text.Replace("'", "''") & "',N'" & Citytxt.Text.Replace("'", "''") & "',N'" & Districttxt.Text.Replace("'", "''") & "',N'" & AadharNotxt.Text.Replace("'", "''") & "',N'" & MaritalStatustxt.Text.Replace("'", "''") & "',N'" & Workstatustxt.Text.Replace("'", "''") & "',N'" & Physicalstatustxt.Text.Replace("'", "''") & "',N'" & Jobstatustxt.Text.Replace("'", "''") & "',N'" & AnnualIncometxt.Text.Replace("'", "''") & "',N'" & Remarkstxt.Text.Replace("'", "''") & "')")
            Else
                ' The update is keyed by ID from Nametxt.Tag and leaves IDNo unchanged. It also
                ' writes FamilyDetails from the summary string that LoadRelation built in
                ' DGV.AccessibleDescription.
                Result = General_Class.Cmd_Execute("Update Customer Set Name=N'" & Nametxt.Text.Replace("'", "''") & "',Phone=N'" & Phonetxt.Text.Replace("'", "''") & "',Fathername=N'" & Fathernametxt.Text.Replace("'", "''") & "',Dob=" & Dateofbirthtxt.AccessibleName & ",Gender=N'" & Gendertxt.Text.Replace("'", "''") & "',Bloodgroup=N'" & BloodGrouptxt.Text.Replace("'", "''") & "',DoorNo=N'" & DoorNotxt.Text.Replace("'", "''") & "',Street=N'" & Streettxt.Text.Replace("'", "''") & "',WardNo=N'" & WardNotxt.Text.Replace("'", "''") & "',Place=N'" & Placetxt.Text.Replace("'", "''") & "',City=N'" & Citytxt.Text.Replace("'", "''") & "',District=N'" & Districttxt.Text.Replace("'", "''") & "',AadharNo=N'" & AadharNotxt.Text.Replace("'", "''") & "',Maritalstatus=N'" & MaritalStatustxt.Text.Replace("'", "''") & "',WorkStatus=N'" & Workstatustxt.Text.Replace("'", "''") & "',Physicalstatus=N'" & Physicalstatustxt.Text.Replace("'", "''") & "',JobStatus=N'" & Jobstatustxt.Text.Replace("'", "''") & "',AnnualIncome=N'" & AnnualIncometxt.Text.Replace("'", "''") & "',Remarks=N'" & Remarkstxt.Text.Replace("'", "''") & "',FamilyDetails=N'" & DGV.AccessibleDescription.Replace("'", "''") & "' Where ID=N'" & Val(Nametxt.Tag) & "'")
            End If
            If Result Then

                ' The ID is read back by IDNo so the photo write below can target the row; for a
                ' new record this is the ID the database just assigned.
                Nametxt.Tag = General_Class.SingleInteger("Select ID from customer where idno='" & Val(IDNotxt.Text) & "'")
                ' A photo is written only when a file was picked in this session; a photo loaded
                ' by search leaves Photo.Tag empty.
                If Photo.Tag <> "" Then General_Class.WriteImage(Photo.Tag, "Photo", "ID=" & Val(Nametxt.Tag), "Customer", False, 512000)
                ' After a successful save the form resets to a blank new record, so editing it
                ' again needs another search.
                CLEAR()
                MsgBox("Stored Successfully")
            End If
        Catch ex As Exception
            ' On an exception the fields are kept, so the user can correct them and save again.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This resets every entry box, tag, photo and the family grid, and shows the next IDNo.
    ''' Emptying Nametxt.Tag is what makes the next save an insert.
    ''' </summary>
    Public Sub CLEAR()
        Nametxt.Text = ""
        IDNotxt.Text = General_Class.SingleInteger("Select Max(Idno) from customer") + 1
        Photo.Image = Nothing
        Photo.ImageLocation = ""
        Photo.Tag = ""
        Nametxt.Tag = ""
        Phonetxt.Text = ""
        Fathernametxt.Text = ""
        ' AccessibleDescription is reused here as the family summary string, not as accessibility
        ' text.
        DGV.AccessibleDescription = ""
        Dateofbirthtxt.Text = "" : Dateofbirthtxt.Tag = "" : Gendertxt.Text = "" : BloodGrouptxt.Text = "" : DoorNotxt.Text = "" : Streettxt.Text = "" : WardNotxt.Text = "" : Placetxt.Text = "" : Citytxt.Text = "" : Districttxt.Text = "" : AadharNotxt.Text = "" : MaritalStatustxt.Text = "" : Workstatustxt.Text = "" : Physicalstatustxt.Text = "" : Jobstatustxt.Text = "" : AnnualIncometxt.Text = "" : Remarkstxt.Text = ""
        DGV.Rows.Clear()
    End Sub

    Private Sub BTNSearch_Click(sender As Object, e As EventArgs) Handles BTNSearch.Click
        ' The form is cleared before the picker opens, so cancelling leaves a blank new record.
        CLEAR()
        ' The search lists up to 50 customers whose Name starts with the typed text, and
        ' SelectedID is their ID column.
        Dim F As New frmSEARCH With {.Query = " Select Top(50) ID,Name,Fathername,Phone From Customer where Name Like '#values#%'  "}
        If F.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim DT As New DataTable
            DT = General_Class.Get_Datatable("Select ID,IDNo,[Date]	,[Parent]	,[Name]	,[Phone]	,[Fathername]	,[Dob]	,[Gender]	,[Bloodgroup]	,[DoorNo]	,[Street]	,[WardNo]	,[Place]	,[City]	,[District]	,[AadharNo]	,[Maritalstatus]	,[WorkStatus]	,[Physicalstatus]	,[JobStatus]	,[AnnualIncome]	,[Remarks]	,[Photo] from Customer Where ID='" & Val(F.SelectedID) & "'")
            ' Setting the Tag to the loaded ID turns the next save into an update and enables
            ' delete and family linking.
            Nametxt.Tag = Val(DT.Rows(0)("ID"))
            IDNotxt.Text = Val(DT.Rows(0)("IDNo"))
            Nametxt.Text = DT.Rows(0)("Name")
            Phonetxt.Text = DT.Rows(0)("Phone")
            Fathernametxt.Text = DT.Rows(0)("Fathername")
            ' Dob is the only value checked for NULL. When present it is stored in both formats,
            ' as the picker does.
            If Not IsDBNull(DT.Rows(0)("Dob")) Then Dateofbirthtxt.Text = Format(DT.Rows(0)("Dob"), "dd/MM/yyyy") : Dateofbirthtxt.Tag = Format(DT.Rows(0)("Dob"), "MM/dd/yyyy")
            Gendertxt.Text = DT.Rows(0)("Gender")
            BloodGrouptxt.Text = DT.Rows(0)("Bloodgroup")
            DoorNotxt.Text = DT.Rows(0)("DoorNo")
            Streettxt.Text = DT.Rows(0)("Street")
            WardNotxt.Text = DT.Rows(0)("WardNo")
            Placetxt.Text = DT.Rows(0)("Place")
            Citytxt.Text = DT.Rows(0)("City")
            Districttxt.Text = DT.Rows(0)("District")
            AadharNotxt.Text = DT.Rows(0)("AadharNo")
            MaritalStatustxt.Text = DT.Rows(0)("Maritalstatus")
            Workstatustxt.Text = DT.Rows(0)("WorkStatus")
            Physicalstatustxt.Text = DT.Rows(0)("Physicalstatus")
            Jobstatustxt.Text = DT.Rows(0)("JobStatus")
            AnnualIncometxt.Text = DT.Rows(0)("AnnualIncome")
            Remarkstxt.Text = DT.Rows(0)("Remarks")
            ' Get_Image converts the stored column into an image for display only; Photo.Tag stays
            ' empty.
            If Not IsDBNull(DT.Rows(0)("Photo")) Then Photo.Image = General_Class.Get_Image(DT.Rows(0)("Photo"))
            ' This must run after Nametxt.Tag is set, because LoadRelation filters by it.
            LoadRelation()
        End If
    End Sub

    Private Sub BTN_New_Click(sender As Object, e As EventArgs) Handles BTN_New.Click
        Mode = "NEW"
        CLEAR()
    End Sub

    Private Sub BTN_Delete_Click(sender As Object, e As EventArgs) Handles BTN_Delete.Click
        Try
            ' Delete applies only when a record is loaded; a blank form does nothing.
            If Val(Nametxt.Tag) <> 0 Then
                If MsgBox("Confirm To Delete " & Nametxt.Text & "?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    If General_Class.Cmd_Execute("Delete from Customer Where ID='" & Val(Nametxt.Tag) & "'") Then
                        ' After a successful delete the form is reset the same way as the New
                        ' button.
                        BTN_New_Click(sender, e)
                    End If
                End If
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub frmCustomer_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        Roundshapemod.RoundShape(PP1, 48)
        Roundshapemod.RoundShape(PP2, 48)
        Roundshapemod.RoundShape(PP3, 48)
        Roundshapemod.RoundShape(Panel19, 48)
        Roundshapemod.RoundShape(Panel25, 48)
    End Sub

    ''' <summary>
    ''' This links the loaded customer to another existing customer with a named relationship.
    ''' </summary>
    Private Sub AddFamilyDetailstxt_Click(sender As Object, e As EventArgs) Handles AddFamilyDetailstxt.Click
        ' The current record must be saved first so its ID can be stored in Relationship.Customer.
        If Val(Nametxt.Tag) = 0 Then MsgBox("Save Current Record And Update Family") : Exit Sub
        Dim F As New frmSEARCH With {.Query = " Select Top(50) ID,Name,Fathername,Phone From Customer where Name Like '#values#%'   "}
        If F.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' A customer cannot be linked to itself.
            If Val(Nametxt.Tag) = Val(F.SelectedID) Then MsgBox("Not Allowed To Store Current Record ") : Exit Sub
            ' SingleInteger returns the RelationID when the pair already exists, so equality with
            ' the chosen ID means a duplicate. The check covers one direction only: Customer is
            ' the current record and RelationID the chosen one.
            If General_Class.SingleInteger("Select RelationID from Relationship Where Customer='" & Val(Nametxt.Tag) & "' And RelationID='" & Val(F.SelectedID) & "'") = Val(F.SelectedID) Then MsgBox("Already Exist") : Exit Sub
            Dim G As New frmSEARCH With {.Query = "Select 0 as ID,Data as Relationship from ( Select 'Son' as Data Union All Select 'Daughter' as Relationship Union All Select 'Father' as Relationship Union All Select 'Mother' as Relationship Union All Select 'Husband' as Relationship Union All Select 'Wife' as Relationship)T Where Data Like '#values#%'"}
            If G.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The grid and its summary string are rebuilt only when the insert succeeds.
                If General_Class.Cmd_Execute("Insert Into Relationship(Customer,RelationID,Relationship)Values('" & Val(Nametxt.Tag) & "','" & Val(F.SelectedID) & "',N'" & G.SelectedValue.Replace("'", "''") & "')") Then LoadRelation()
            End If
        End If
    End Sub
    ''' <summary>
    ''' This rebuilds the family grid for the loaded customer, fetching each related customer's
    ''' name, age and gender with correlated subqueries. It also rebuilds the summary string that
    ''' BTNSave writes to FamilyDetails.
    ''' </summary>
    Public Sub LoadRelation()
        Try
            DGV.AccessibleDescription = ""
            DGV.Rows.Clear()
            ' DATEDIFF with YEAR counts calendar-year boundaries crossed, so one year is taken off
            ' before the birthday in the current year. A null Dob gives a null Age.
            Dim DT As DataTable = General_Class.Get_Datatable("select RelationID as ID,(Select Name from Customer Where R.RelationID=ID) as Name,Relationship,(Select DATEDIFF (YEAR ,Dob,GETDATE())-CASE WHEN DATEADD(YEAR,DATEDIFF(YEAR,Dob,GETDATE()),Dob)>GETDATE() THEN 1 ELSE 0 END from Customer Where R.RelationID=ID) as Age,(Select Gender from Customer Where R.RelationID=ID) as Gender from Relationship R Where Customer='" & Val(Nametxt.Tag) & "'")
            For K As Integer = 0 To DT.Rows.Count - 1
                DGV.Rows.Add()
                ' The row Tag keeps the related customer's ID.
                DGV.Rows(K).Tag = Val(DT.Rows(K)("ID"))
                DGV.Rows(K).Cells(FName.Name).Value = DT.Rows(K)("Name")
                DGV.Rows(K).Cells(FAge.Name).Value = DT.Rows(K)("Age")
                DGV.Rows(K).Cells(FGender.Name).Value = DT.Rows(K)("Gender")
                DGV.Rows(K).Cells(FRelation.Name).Value = DT.Rows(K)("Relationship")
                ' Each relation adds its name and the first letter of its relationship. For
                ' example, "X" as Son and "Y" as Wife give "X-(S) Y-(W) ".
                DGV.AccessibleDescription &= DGV.Rows(K).Cells(FName.Name).Value & "-(" & DGV.Rows(K).Cells(FRelation.Name).Value.ToString.Substring(0, 1) & ") "
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Phototxt_Click(sender As Object, e As EventArgs) Handles Phototxt.Click
        Dim F As New OpenFileDialog
        ' The filter limits the dialog to jpg, gif, bmp and png files.
        F.Filter = "IMAGEFILES(*.jpg;*.gif;*.bmp;*.png;)|*.jpg;*.gif;*.bmp;*.png;"
        ' ImageLocation shows a preview at once. Tag keeps the path that BTNSave_Click passes to
        ' WriteImage after saving.
        If F.ShowDialog = Windows.Forms.DialogResult.OK Then Photo.ImageLocation = F.FileName : Photo.Tag = F.FileName
    End Sub
End Class
