''' <summary>
''' The MDI parent: it opens Homepage as a child on load, a new frmCustomer per Customer click, and,
''' for Find Details, a frmReport filled from Dialog_Search only when that dialog returns OK.
''' </summary>
Public Class Mainform
    ''' <summary>The company of the Login row with ID 1, read when asked.</summary>
    Public ReadOnly Property Company As String
        Get
            ' Reads the database on every get; no Login row or a NULL company gives "".
            Return General_Class.SingleString("Select Company from Login Where ID=1")
        End Get
    End Property

    Private Sub Mainform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ShowChild(New Homepage)
    End Sub

    Private Sub ShowChild(ByVal F As Form)
        F.MdiParent = Me
        F.Show()
    End Sub

    Private Sub CustomerMenu_Click(sender As Object, e As EventArgs) Handles CustomerMenu.Click
        ShowChild(New frmCustomer)
    End Sub

    Private Sub FindDetailsMenu_Click(sender As Object, e As EventArgs) Handles FindDetailsMenu.Click
        Dim D As New Dialog_Search
        If D.ShowDialog(Me) = DialogResult.OK Then
            Dim R As New frmReport
            R.LoadReport(D)
            ShowChild(R)
        End If
    End Sub
End Class
