Option Strict On
Imports System.Windows.Forms
Public Class ShowTable
    Property theTable() As DataTable
        Get
            Return Nothing
        End Get
        Set(ByVal value As DataTable)
            ' Binds the table to the grid, whose view builds columns from the table schema; column
            ' auto-width is off, so wide tables scroll sideways instead of squeezing.
            Me.GridControl1.DataSource = value
        End Set
    End Property
    Private Sub ShowTable_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = String.Format("{0} - v{1} - {2}", Quote_Strings.APPNAMEDISPLAY, Application.ProductVersion, "Debug Show Table")
    End Sub
End Class
