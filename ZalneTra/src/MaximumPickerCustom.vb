' Dialog around the MaxPicker1 control. Its Done and Cancel events, and the two buttons, close the
' form with OK or Cancel for the caller to read. After each TotalsUpdated event the form checks
' the error codes in recOutputs and resOutputs, puts the message in MemoEdit1, and shows
' PanelControl1 only when an error was found. The caption is set on load, and each activation
' moves focus to SimpleButton1.
Imports DevExpress.XtraEditors
Imports MoORateEngine.Enums

' The Custom twin of MaximumPickerSecure: hosts a MaxPickerCustom (MMB and lifetime maximum).
Public Class MaximumPickerCustom
    Private Sub done() Handles MaxPicker1.Done

        DialogResult = Windows.Forms.DialogResult.OK
        Close()

    End Sub
    Private Sub cancel() Handles MaxPicker1.Cancel
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()

    End Sub
    Private Sub totalsupdated() Handles MaxPicker1.TotalsUpdated

        Dim errors As Boolean = False
        ' QuoteType.One checks only recOutputs. For Two, cs chooses: 0 checks recOutputs first and
        ' then resOutputs, and 1 checks only resOutputs. Any other qt or cs leaves errors False,
        ' so the panel is hidden.
        Select Case MaxPicker1.qt
            Case QuoteType.One
                If MaxPicker1.recOutputs.ErrorMessage.Code <> MoORateEngine.Err.None Then
                    errors = True
                    MemoEdit1.Text = MaxPicker1.recOutputs.ErrorMessage.Text
                End If

            Case QuoteType.Two
                Select Case MaxPicker1.cs
                    Case 0
                        If MaxPicker1.recOutputs.ErrorMessage.Code <> MoORateEngine.Err.None Then
                            errors = True
                            ' Equal codes show the text with no prefix. Different codes add a
                            ' prefix naming the client whose outputs failed, for example "Client
                            ' 1: " followed by recOutputs' text.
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

        ' MemoEdit1 is written only on error, so the panel shows its text only when errors is
        ' True.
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

        ' Activated fires each time the form regains focus, not only when it is first shown.
        SimpleButton1.Focus()

    End Sub

    Private Sub MaximumPicker_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Text = String.Format("{0} - v{1} - {2}", "ElbeVia® Solutions", Application.ProductVersion, "Select Your Monthly Benefit and Policy Limit")

    End Sub
End Class
