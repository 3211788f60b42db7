Public Class Aboutbox

#Region "INIT"
    Private mShowStatus As Boolean = True

#End Region

    Public Sub ShowOK()
        pb.Position = 100
        pb.Refresh()
        pb.Visible = False
        Me.Hide()
        SimpleButton1.Visible = True
        Me.Close()
    End Sub

    Public Property ShowStatus() As Boolean
        Get
            Return mShowStatus
        End Get
        Set(ByVal value As Boolean)
            mShowStatus = value
        End Set
    End Property

    Private Sub SimpleButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SimpleButton1.Click
        Me.Close()
    End Sub

    Private Sub Aboutbox_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Stop the timer before disposing so that no Elapsed event fires against disposed
        ' controls.
        Timer1.Enabled = False
        Me.Dispose()
    End Sub

#Region "Form Events"
    Private Sub Aboutbox_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = String.Format("{0} - v{1} - {2}", "ElbeVia® Solutions", Application.ProductVersion, "About")

        Timer1.Enabled = False

        If Quote_Strings.isForAim() Then
            aimgcPanel.Visible = True
            PictureEdit1.Visible = True
            PictureEdit2.Visible = False
            LabelControl1.Text = "Copyright © 2005-2019, Harborline Marketing Group and QuaroNorUSA"
        ElseIf Quote_Strings.isForGcusa() Then
            aimgcPanel.Visible = True
            PictureEdit2.Visible = True
            PictureEdit1.Visible = False
            LabelControl1.Text = "Copyright © 2005-2019, Harborline Marketing Group and QuaroNorUSA"
        ElseIf Quote_Strings.isForGeneric() Then
            aimgcPanel.Visible = False
            PictureEdit1.Visible = False
            PictureEdit2.Visible = False
            LabelControl1.Text = "Copyright © 2005-2019. This software is protected by copyright law and international treaties.  All rights reserved."
        Else
            aimgcPanel.Visible = True
            PictureEdit1.Visible = True
            PictureEdit2.Visible = False
            LabelControl1.Text = "Copyright © 2005-2019, Harborline Marketing Group and QuaroNorUSA"
            ' This is the only branch that starts banner rotation; the designer sets the interval
            ' to 5000 ms.
            Timer1.Enabled = True
        End If

        If mShowStatus Then
            pb.Visible = True
            SimpleButton1.Visible = False
        Else
            pb.Visible = False
            SimpleButton1.Visible = True
        End If

        ' Set the clientsize of the form so that the lable is visible

        Dim newSize As Size

        newSize.Width = PictureBox1.Width
        ' With the designer sizes the height is 425 + 25 = 450, or 580 once the 130-high banner
        ' panel adds to it below.
        newSize.Height = PictureBox1.Height + LabelControl1.Height

        If aimgcPanel.Visible Then
            newSize.Height = newSize.Height + aimgcPanel.Height
        End If

        Me.ClientSize = newSize

    End Sub

    ''' <summary>
    ''' Because SynchronizingObject is the form, this handler runs on the UI thread. Each tick flips
    ''' which of the two banners is visible.
    ''' </summary>
    Private Sub Timer1_Elapsed(sender As Object, e As System.Timers.ElapsedEventArgs) Handles Timer1.Elapsed

        If PictureEdit1.Visible Then
            PictureEdit2.Visible = True
            PictureEdit1.Visible = False
        Else
            PictureEdit1.Visible = True
            PictureEdit2.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Both pictures share this handler. PictureBox1 is always set to the opposite of PictureBox2,
    ''' so exactly one shows after each click.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click, PictureBox2.Click

        PictureBox2.Visible = Not PictureBox2.Visible
        PictureBox1.Visible = Not PictureBox2.Visible

    End Sub
#End Region

End Class
