Imports DevExpress.XtraEditors.Controls

''' <summary>
''' The input pane's check box and radio button. With CheckStyle set to CType(-1, CheckStyles) it
''' draws its own glyph, a square that fills with a tick when checked, on its own back colour; any
''' other CheckStyle draws as a plain CheckEdit.
''' </summary>
Public Class MyCheckDevEdit
    Inherits DevExpress.XtraEditors.CheckEdit

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        If Properties.CheckStyle <> CType(-1, CheckStyles) Then MyBase.OnPaint(e) : Return
        Dim g As Graphics = e.Graphics
        If BackColor.A = 255 Then g.Clear(BackColor)
        Dim box As New Rectangle((Width - 13) \ 2, (Height - 13) \ 2, 12, 12)
        Dim ink As Color = If(Enabled, Color.FromArgb(40, 70, 140), SystemColors.GrayText)
        If Checked Then
            Using b As New SolidBrush(ink) : g.FillRectangle(b, box) : End Using
            Using p As New Pen(Color.White, 2)
                g.DrawLines(p, {New Point(box.Left + 2, box.Top + 6), New Point(box.Left + 5, box.Top + 9), New Point(box.Right - 2, box.Top + 3)})
            End Using
        Else
            Using b As New SolidBrush(Color.White) : g.FillRectangle(b, box) : End Using
        End If
        Using p As New Pen(ink) : g.DrawRectangle(p, box) : End Using
        If Focused AndAlso ShowFocusCues Then ControlPaint.DrawFocusRectangle(g, Rectangle.Inflate(ClientRectangle, -1, -1))
    End Sub
End Class
