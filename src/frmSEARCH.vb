''' <summary>
''' Lists the rows of Query, where each #values# stands for the text typed so far. The chosen
''' row gives SelectedID (its first column) and SelectedValue (its second).
''' </summary>
Public Class frmSEARCH
    Public Query As String = ""
    Public SelectedValue As String = ""
    Public SelectedID As String = ""

    Private Sub frmSEARCH_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Valuetxt_TextChanged(sender, e)
    End Sub

    Private Sub Valuetxt_TextChanged(sender As Object, e As EventArgs) Handles Valuetxt.TextChanged
        DGV.DataSource = General_Class.Get_Datatable(Query.Replace("#values#", Valuetxt.Text.Replace("'", "''")))
    End Sub

    Private Sub frmSEARCH_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Enter Then e.Handled = True : Choose()
        If e.KeyCode = Keys.Escape Then Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub DGV_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellDoubleClick
        Choose()
    End Sub

    Private Sub Choose()
        If DGV.CurrentRow Is Nothing Then Exit Sub
        SelectedID = Convert.ToString(DGV.CurrentRow.Cells(0).Value)
        SelectedValue = Convert.ToString(DGV.CurrentRow.Cells(1).Value)
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
