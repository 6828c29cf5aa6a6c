''' <summary>
''' Drives the program's forms as a user would: clicks, keys, and answers to the modal dialogs
''' that the program opens, in the order they open. Every message box text is kept in Messages.
''' </summary>
Module UI
    Public Messages As New List(Of String)

    ''' <summary>A fresh database: the stand-in makes it anew from Schema.sql.</summary>
    Sub ResetDatabase()
        IO.File.Delete("pelmerel.db")
    End Sub

    ''' <summary>Runs a statement through the program's own data layer, values as @p0, @p1, ...</summary>
    Function Sql(ByVal Query As String, ParamArray Values() As Object) As DataTable
        Dim Params As New Dictionary(Of String, Object)
        For I As Integer = 0 To Values.Length - 1
            Params.Add("@p" & I, Values(I))
        Next
        Return General_Class.Get_Datatable(Query, Params)
    End Function

    Sub ClickOn(ByVal C As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(C, {EventArgs.Empty})
    End Sub

    Sub Press(ByVal C As Control, ByVal Key As Keys)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(C, {New KeyEventArgs(Key)})
    End Sub

    ''' <summary>
    ''' Runs Act; each modal dialog it opens gets the next answer. A message box is answered with
    ''' OK where no answer is left. Fails where answers are left over.
    ''' </summary>
    Sub Run(ByVal Act As Action, ParamArray Answers() As Action(Of Form))
        Dim Pending As New Queue(Of Action(Of Form))(Answers)
        Dim Seen As New HashSet(Of Form)
        Dim Watch As New Timer With {.Interval = 100}
        AddHandler Watch.Tick, Sub()
                                   For Each F As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If Not F.Modal OrElse Not F.Visible OrElse Seen.Contains(F) Then Continue For
                                       Seen.Add(F)
                                       Dim IsMessage As Boolean = F.GetType().Name = "MessageBoxForm"
                                       If IsMessage Then Messages.Add(CStr(F.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(F)))
                                       If Pending.Count > 0 Then
                                           Pending.Dequeue()(F)
                                       ElseIf IsMessage Then
                                           F.DialogResult = DialogResult.OK
                                       End If
                                   Next
                               End Sub
        Messages.Clear()
        Watch.Start()
        Try
            Act()
        Finally
            Watch.Stop()
        End Try
        Assert.Empty(Pending)
    End Sub

    ''' <summary>Closes a dialog with the given result.</summary>
    Function Reply(ByVal Result As DialogResult) As Action(Of Form)
        Return Sub(F) F.DialogResult = Result
    End Function

    ''' <summary>Types Text into frmSEARCH, checks what it lists, and takes the first row with Enter.</summary>
    Function Pick(ByVal Text As String, Optional ByVal Check As Action(Of frmSEARCH) = Nothing) As Action(Of Form)
        Return Sub(F)
                   Dim S As frmSEARCH = CType(F, frmSEARCH)
                   S.Valuetxt.Text = Text
                   If Check IsNot Nothing Then Check(S)
                   Press(S, Keys.Enter)
               End Sub
    End Function

    ''' <summary>Types a reply into an InputBox and presses OK.</summary>
    Function Type(ByVal Text As String) As Action(Of Form)
        Return Sub(F)
                   F.Controls.OfType(Of TextBox).First().Text = Text
                   F.Controls.OfType(Of Button).First(Function(B) B.Text = "OK").PerformClick()
               End Sub
    End Function

    ''' <summary>Gives a file dialog the path and presses its Open or Save button.</summary>
    Function ChooseFile(ByVal Path As String) As Action(Of Form)
        Return Sub(F)
                   F.Controls.OfType(Of ComboBox).First(Function(C) C.DropDownStyle = ComboBoxStyle.DropDown).Text = Path
                   F.Controls.OfType(Of Button).First(Function(B) B.Text = "Open" OrElse B.Text = "Save").PerformClick()
               End Sub
    End Function
End Module
