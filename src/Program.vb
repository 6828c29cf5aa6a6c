Module Program
    ''' <summary>
    ''' Opens Mainform once the stored licence matches this computer's; otherwise LICENSE must end
    ''' with OK first.
    ''' </summary>
    <STAThread()>
    Public Sub Main()
        Application.EnableVisualStyles()
        If ReadSecurity() <> Get_Security(Sys_Security()) Then
            If My.Forms.LICENSE.ShowDialog() <> DialogResult.OK Then Exit Sub
        End If
        Application.Run(My.Forms.Mainform)
    End Sub
End Module
