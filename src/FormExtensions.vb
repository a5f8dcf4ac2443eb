Imports System.Drawing.Drawing2D
Imports System.Runtime.CompilerServices

''' <summary>
''' Shared look of the borderless dialog windows (frmApplyScores, frmHighScores, frmOptions).
''' </summary>
Module FormExtensions

    ''' <summary>
    ''' Gives the form rounded corners: its Region becomes a rounded rectangle whose corner arcs
    ''' have the given radius.
    ''' </summary>
    <Extension()>
    Public Sub RoundMyCorners(ByVal form As Form, ByVal radius As Integer)
        Dim diameter As Integer = radius * 2
        Dim path As New GraphicsPath()
        path.AddArc(0, 0, diameter, diameter, 180, 90)
        path.AddArc(form.Width - diameter, 0, diameter, diameter, 270, 90)
        path.AddArc(form.Width - diameter, form.Height - diameter, diameter, diameter, 0, 90)
        path.AddArc(0, form.Height - diameter, diameter, diameter, 90, 90)
        path.CloseFigure()
        form.Region = New Region(path)
    End Sub

End Module
