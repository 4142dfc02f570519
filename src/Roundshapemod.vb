Imports System.Drawing.Drawing2D

''' <summary>Round corners for panels.</summary>
Public Module Roundshapemod

    ''' <summary>Cuts the control to a rectangle with corners of the given radius.</summary>
    Public Sub RoundShape(Ctl As Control, Radius As Integer)
        If Ctl Is Nothing OrElse Ctl.Width <= 0 OrElse Ctl.Height <= 0 Then Exit Sub
        ' d is each corner arc's diameter, clamped between 1 and the shorter side. Example: a 200
        ' x 40 panel with Radius 60 gets d = 40, so its short ends become semicircles.
        Dim d As Integer = Math.Max(1, Math.Min(Radius, Math.Min(Ctl.Width, Ctl.Height)))
        Using path As New GraphicsPath
            path.AddArc(0, 0, d, d, 180, 90)
            path.AddArc(Ctl.Width - d, 0, d, d, 270, 90)
            path.AddArc(Ctl.Width - d, Ctl.Height - d, d, d, 0, 90)
            path.AddArc(0, Ctl.Height - d, d, d, 90, 90)
            path.CloseFigure()
            ' The old region is disposed only after the new one is set, so the control is never
            ' left with a disposed region.
            Dim old As Region = Ctl.Region
            Ctl.Region = New Region(path)
            If old IsNot Nothing Then old.Dispose()
        End Using
    End Sub

End Module
