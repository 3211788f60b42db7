Imports DevExpress.XtraEditors
Imports MoORateEngine.Enums

''' <summary>
''' The form hosts the picker, a hidden yellow error banner and OK/Cancel buttons; the picker's own
''' Done and Cancel events and the buttons all close the form with the matching DialogResult.
''' </summary>
Public Class MaximumPickerSecure
    ''' <summary>
    ''' Lets the user confirm from inside the picker as well as with the form's OK button.
    ''' </summary>
    Private Sub done() Handles MaxPicker1.Done

        DialogResult = Windows.Forms.DialogResult.OK
        Close()


    End Sub
    Private Sub cancel() Handles MaxPicker1.Cancel
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()

    End Sub
    ''' <summary>
    ''' Runs after each picker recalculation and shows the banner only when the rate engine reported
    ''' an error; old banner text is left in place but hidden.
    ''' </summary>
    Private Sub totalsupdated() Handles MaxPicker1.TotalsUpdated

        Dim errors As Boolean = False
        ' Any qt other than One or Two leaves errors False, so the banner is hidden.
        Select Case MaxPicker1.qt
            Case QuoteType.One
                If MaxPicker1.recOutputs.ErrorMessage.Code <> MoORateEngine.Err.None Then
                    errors = True
                    MemoEdit1.Text = MaxPicker1.recOutputs.ErrorMessage.Text
                End If

            Case QuoteType.Two
                ' cs 0 checks both applicants, cs 1 only resOutputs; any other cs value hides the
                ' banner.
                Select Case MaxPicker1.cs
                    Case 0
                        ' recOutputs is checked first, so when both applicants fail only client
                        ' 1's message is shown.
                        If MaxPicker1.recOutputs.ErrorMessage.Code <> MoORateEngine.Err.None Then
                            errors = True
                            ' When both carry the same code the message appears once without a
                            ' prefix, e.g. both failing one rule shows the plain text.
                            If MaxPicker1.recOutputs.ErrorMessage.Code = MaxPicker1.resOutputs.ErrorMessage.Code Then
                                MemoEdit1.Text = MaxPicker1.recOutputs.ErrorMessage.Text
                            Else
                                MemoEdit1.Text = "Client 1: " & MaxPicker1.recOutputs.ErrorMessage.Text
                            End If

                        ElseIf MaxPicker1.resOutputs.ErrorMessage.Code <> MoORateEngine.Err.None Then
                            errors = True
                            If MaxPicker1.recOutputs.ErrorMessage.Code = MaxPicker1.resOutputs.ErrorMessage.Code Then
                                MemoEdit1.Text = MaxPicker1.resOutputs.ErrorMessage.Text
                            Else
                                MemoEdit1.Text = "Client 2: " & MaxPicker1.resOutputs.ErrorMessage.Text
                            End If
                        End If
                    Case 1
                        If MaxPicker1.resOutputs.ErrorMessage.Code <> MoORateEngine.Err.None Then
                            errors = True
                            MemoEdit1.Text = MaxPicker1.resOutputs.ErrorMessage.Text
                        End If

                End Select

        End Select

        If errors Then
            PanelControl1.Visible = True
        Else
            PanelControl1.Visible = False
        End If

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        DialogResult = Windows.Forms.DialogResult.OK
        Close()

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()

    End Sub

    Private Sub MaximumPicker_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        ' Moving focus to OK on every activation keeps keyboard input from landing in the picker
        ' first.
        SimpleButton1.Focus()

    End Sub

    Private Sub MaximumPicker_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Text = String.Format("{0} - v{1} - {2}", "ElbeVia® Solutions", Application.ProductVersion, "Select Your Monthly Benefit and Policy Limit")

    End Sub
End Class
