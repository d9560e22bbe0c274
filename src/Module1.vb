''' <summary>
''' Values every form shares: the connection string, the display zoom and top offset that
''' Form3_Load works out for the screen, and the day chosen on the calendar.
''' </summary>
Module Module1
    Public gstrConn As String = My.Settings.家計簿compactDBConnectionString
    Public gZoomX As Single = 1
    Public gZoomY As Single = 1
    Public gTop As Single = 0
    Public gdatDate As Date = Today

    ''' <summary>
    ''' Fits a form laid out for 1280x800 to the screen: each control's place, size and font are
    ''' scaled by gZoomX and gZoomY, and the form's own controls move down by gTop.
    ''' </summary>
    Public Sub subChangeDispZoom(ByVal frm As Form)
        frm.Bounds = Screen.PrimaryScreen.Bounds
        For Each ctl As Control In frm.Controls
            subZoomControl(ctl)
            ctl.Top += gTop
        Next
    End Sub

    ' Children first, so that a child whose font follows its parent's is scaled only once.
    Private Sub subZoomControl(ByVal ctl As Control)
        For Each child As Control In ctl.Controls
            subZoomControl(child)
        Next
        ctl.SetBounds(ctl.Left * gZoomX, ctl.Top * gZoomY, ctl.Width * gZoomX, ctl.Height * gZoomY)
        ctl.Font = New Font(ctl.Font.FontFamily, ctl.Font.Size * gZoomY, ctl.Font.Style, ctl.Font.Unit, ctl.Font.GdiCharSet)
    End Sub
End Module
