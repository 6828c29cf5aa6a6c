Public Module Roundshapemod
    ''' <summary>Gives the control a region whose corners are rounded with the given radius.</summary>
    Public Sub RoundShape(ByVal Ctrl As Control, ByVal Radius As Integer)
        Dim Path As New Drawing2D.GraphicsPath
        Dim W As Integer = Ctrl.Width, H As Integer = Ctrl.Height, D As Integer = Radius * 2
        Path.AddArc(0, 0, D, D, 180, 90)
        Path.AddArc(W - D, 0, D, D, 270, 90)
        Path.AddArc(W - D, H - D, D, D, 0, 90)
        Path.AddArc(0, H - D, D, D, 90, 90)
        Path.CloseFigure()
        Ctrl.Region = New Region(Path)
    End Sub
End Module
