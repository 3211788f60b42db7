Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Public Class Quote_Debug_Input_Output
    ''' <summary>
    ''' CurrentData holds the table from the latest UpdateData call and PreviousData holds the one
    ''' before it. CustomDrawCell compares the two by row and column index.
    ''' </summary>
    Dim CurrentData As System.Data.DataTable
    Dim PreviousData As System.Data.DataTable
    Dim mre As MoORateEngine

    ''' <summary>
    ''' Background shades for the column groups: column 0, columns 1 to 4 (c-prefixed) and columns 5
    ''' to 8 (s-prefixed). ColorChanged overrides any of them.
    ''' </summary>
    Dim ColorBenefit As Color = Color.FromArgb(215, 255, 215)
    Dim ColorClient1 As Color = Color.FromArgb(255, 215, 215)
    Dim ColorClient2 As Color = Color.FromArgb(215, 215, 255)
    Dim ColorChanged As Color = Color.Yellow

    Public Sub UpdateData(ByVal IncludeSpouse As Boolean, ByVal ci As MoORateEngine.Inputs, ByVal si As MoORateEngine.Inputs, ByVal co As MoORateEngine.Outputs, ByVal so As MoORateEngine.Outputs)

        ' The copy is taken before CurrentData is replaced, so PreviousData keeps the last quote's
        ' values. On the first call PreviousData becomes a copy of the new table, so no cell shows
        ' as changed.
        If CurrentData IsNot Nothing Then PreviousData = CurrentData.Copy()
        CurrentData = re.DebugData(ci, si, co, so)

        If PreviousData Is Nothing Then
            PreviousData = CurrentData.Copy()
        End If

        DebugInputOutputGrid.SuspendLayout()
        ' Clearing and then rebinding makes the view re-read the new table and redraw every cell,
        ' which re-runs CustomDrawCell.
        DebugInputOutputGrid.DataSource = Nothing
        DebugInputOutputGrid.DataSource = CurrentData
        DebugInputOutputGrid.ResumeLayout()

    End Sub

    Private Sub GridView2_CustomDrawCell(sender As Object, e As RowCellCustomDrawEventArgs) Handles GridView2.CustomDrawCell
        If CurrentData Is Nothing Then Exit Sub

        ' For example, "1.2500" becomes "1.25", and "3.000" becomes "3." and then "3". The loop
        ' trims only while a dot is present, so "100" is left alone. The length guard keeps a lone
        ' "0".
        If e.Column.Name = "GridColumn3" OrElse e.Column.Name = "GridColumn7" Then 'trim trailing zeros and dot from cFactor and sFactor
            Do While Len(e.DisplayText) > 1 AndAlso e.DisplayText.Contains(".") AndAlso Strings.Right(e.DisplayText, 1) = "0"
                e.DisplayText = Strings.Left(e.DisplayText, Len(e.DisplayText) - 1)
            Loop
            If Len(e.DisplayText) > 1 AndAlso Strings.Right(e.DisplayText, 1) = "." Then
                e.DisplayText = Strings.Left(e.DisplayText, Len(e.DisplayText) - 1)
            End If
        End If
        ' This runs after trimming, so a factor of "1.000" becomes "1" and is blanked. The check
        ' applies to every column.
        If e.DisplayText = "0" OrElse e.DisplayText = "1" OrElse e.DisplayText = "0.00" Then
            e.DisplayText = ""
        End If

        ' ColumnHandle follows the designer order GridColumn1 to GridColumn9. It is also used
        ' below as the DataTable column index, so the table's columns must be in the same order.
        Select Case e.Column.ColumnHandle
            Case 0
                e.Appearance.BackColor = ColorBenefit
            Case 1 To 4
                e.Appearance.BackColor = ColorClient1
            Case 5 To 8
                e.Appearance.BackColor = ColorClient2
        End Select

        If CurrentData Is Nothing Or PreviousData Is Nothing Then Exit Sub
        ' Raw table values are compared as strings, not display text, so a blanked cell still
        ' turns yellow when its underlying value changed. This relies on both tables having the
        ' same rows in the same order.
        Dim rowIndex As Integer = GridView2.GetDataSourceRowIndex(e.RowHandle)
        If CStr(CurrentData.Rows(rowIndex).Item(e.Column.ColumnHandle)) <> CStr(PreviousData.Rows(rowIndex).Item(e.Column.ColumnHandle)) Then
            e.Appearance.BackColor = ColorChanged
        End If
    End Sub

    Private Sub Quote_Debug_Input_Output_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        ' Cancelling the close and hiding the form keeps the instance and both tables alive, so
        ' change highlighting carries over when the form is shown again.
        e.Cancel = True
        Me.Visible = False
    End Sub

    Public Property re As MoORateEngine
        Get
            Return mre
        End Get
        Set(value As MoORateEngine)
            mre = value
        End Set
    End Property

    Private Sub Quote_Debug_Input_Output_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim BriefTitle As String

        BriefTitle = "ElbeVia® Solutions"
        Me.Text = String.Format("{0} - v{1} - {2}", BriefTitle, System.Windows.Forms.Application.ProductVersion, "Debug Inputs and Outputs")

    End Sub

    ''' <summary>
    ''' Holds how many letters of the keyword have been matched in a row, from 0 to 4. A wrong key
    ''' or any focus change resets it to 0.
    ''' </summary>
    Dim GridExportPasswordState As Integer = 0

    Private Sub PivotGridControl1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DebugInputOutputGrid.KeyPress
        ' want to type "excel" to export the grid in excel2003 format.

        Select Case GridExportPasswordState
            Case 0
                ' A wrong key restarts at 0 without being rechecked as a first letter. So "eexcel"
                ' does not trigger the export: the second "e" resets the state, and "x" then fails
                ' at state 0.
                If LCase(e.KeyChar) = "e" Then GridExportPasswordState += 1 Else GridExportPasswordState = 0
            Case 1
                If LCase(e.KeyChar) = "x" Then GridExportPasswordState += 1 Else GridExportPasswordState = 0
            Case 2
                If LCase(e.KeyChar) = "c" Then GridExportPasswordState += 1 Else GridExportPasswordState = 0
            Case 3
                If LCase(e.KeyChar) = "e" Then GridExportPasswordState += 1 Else GridExportPasswordState = 0
            Case 4
                If LCase(e.KeyChar) = "l" Then
                    GridExportPasswordState = 0
                    launchExcelWithGridData()
                Else
                    GridExportPasswordState = 0
                End If
            Case Else
                GridExportPasswordState = 0
        End Select
    End Sub

    Private Sub launchExcelWithGridData()
        Dim filename As String = System.IO.Path.GetTempFileName
        System.IO.File.Delete(filename)
        ' Appending ".xls" gives a path whose extension lets the shell open the export with the
        ' program registered for that type.
        filename = filename + ".xls"
        Try
            Dim exOptions As New DevExpress.XtraPrinting.XlsExportOptions
            ' Cell values are exported rather than the trimmed and blanked display text drawn in
            ' CustomDrawCell.
            exOptions.RawDataMode = True
            exOptions.TextExportMode = DevExpress.XtraPrinting.TextExportMode.Value
            DebugInputOutputGrid.ExportToXls(filename, exOptions)
        Catch ex As Exception
            MsgBox("The grid could not be exported." & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "ElbeVia® Solutions")
            Exit Sub
        End Try

        Dim startInfo As System.Diagnostics.ProcessStartInfo
        Try
            startInfo = New System.Diagnostics.ProcessStartInfo
            startInfo.FileName = filename
            startInfo.UseShellExecute = True
            System.Diagnostics.Process.Start(startInfo)
        Catch ex As Exception
            MsgBox("The exported file could not be opened." & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "ElbeVia® Solutions")
        Finally
            startInfo = Nothing
        End Try
    End Sub

    Private Sub DebugInputOutputGrid_LostFocus(sender As Object, e As EventArgs) Handles DebugInputOutputGrid.LostFocus
        GridExportPasswordState = 0
    End Sub

    Private Sub DebugInputOutputGrid_GotFocus(sender As Object, e As EventArgs) Handles DebugInputOutputGrid.GotFocus
        GridExportPasswordState = 0
    End Sub

End Class
