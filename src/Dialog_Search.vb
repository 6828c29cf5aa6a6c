''' <summary>
''' Lets the user fill eight search text boxes, each through its own lookup control that opens a
''' modal frmSEARCH with that control's Tag as its Query and copies SelectedValue into the matching
''' box. Two labels close the dialog with OK or Cancel, so the caller reads the boxes afterwards.
''' Each resize reapplies RoundShape to the form and cp.
''' </summary>
Public Class Dialog_Search
    Private Sub Dialog_Search_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Runs on every resize so the shaping matches the current size of both the form and cp.
        RoundShape(Me, 48)
        RoundShape(cp, 48)
    End Sub
    Private Sub Report_Click(sender As Object, e As System.EventArgs) Handles SIDtxt.Click, SWork.Click, SWard.Click, SStreet.Click, SGender.Click, SFather.Click, SDiablity.Click, SBlood.Click
        ' The sender's Name picks which text box gets the result; a name matching no branch
        ' changes nothing.
        Dim [Nameof] As String = CStr(sender.Name)
        Dim S As New frmSEARCH
        S.Query = CStr(sender.Tag)
        ' Any result other than OK leaves every text box unchanged.
        If S.ShowDialog = Windows.Forms.DialogResult.OK Then
            If [Nameof] = SIDtxt.Name Then
                Me.IDtxt.Text = S.SelectedValue
                Me.IDtxt.Focus()
            ElseIf [Nameof] = SGender.Name Then
                Me.Gendertxt.Text = S.SelectedValue
                Me.Gendertxt.Focus()
            ElseIf [Nameof] = SWard.Name Then
                Me.Wardtxt.Text = S.SelectedValue
                Me.Wardtxt.Focus()
            ElseIf [Nameof] = SStreet.Name Then
                Me.Streettxt.Text = S.SelectedValue
                Me.Streettxt.Focus()
            ElseIf [Nameof] = SDiablity.Name Then
                Me.Disabilitytxt.Text = S.SelectedValue
                Me.Disabilitytxt.Focus()
            ElseIf [Nameof] = SFather.Name Then
                Me.Fathertxt.Text = S.SelectedValue
                Me.Fathertxt.Focus()
            ElseIf [Nameof] = SWork.Name Then
                Me.Workstatustxt.Text = S.SelectedValue
                Me.Workstatustxt.Focus()
            ElseIf [Nameof] = SBlood.Name Then
                Me.Bloodgrouptxt.Text = S.SelectedValue
                Me.Bloodgrouptxt.Focus()
            End If
        End If
    End Sub
    Private Sub Label1_Click(sender As Object, e As System.EventArgs) Handles Label1.Click
        ' Setting DialogResult closes a modal form and returns this value from the caller's
        ' ShowDialog.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub Label2_Click(sender As Object, e As System.EventArgs) Handles Label2.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
