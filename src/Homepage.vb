''' <summary>
''' On load, sets the title label from the Login row whose ID is 1.
''' </summary>
Public Class Homepage

    Private Sub Homepage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The query concatenates Company and Address1 with " - " between them.
        TitleStr.Text = General_Class.SingleString("Select Company +' - '+Address1 from Login Where ID=1")
    End Sub
End Class
