' Saves a form with filled names and an added quote to a temporary file, then reopens the file in
' a fresh form to check that both quotes and the spouse name come back.
Imports System.IO
Imports System.Windows.Forms

''' <summary>
''' The main window's jobs, through its own controls and methods.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub Saves_a_client_with_two_quotes_and_opens_it_again()
        Dim name = Path.Combine(Path.GetTempPath(), "ZalneTraTest-" & Guid.NewGuid.ToString("N") & ".MCSQUOTE")
        Using f As New Mainform
            f.Show()
            f.cFullName.Text = "John Q. Doe"
            f.sFullName.Text = "Jane Doe"
            f.sbQuoteAdd.PerformClick()
            f.SaveDocument(name)
        End Using
        Dim xml = File.ReadAllText(name)
        Assert.Contains("John Q. Doe", xml)
        Using f As New Mainform
            f.OpenDocument(name)
            ' Two nodes: the quote the form starts with, plus the one the click added.
            Assert.Equal(2, f.tlQuotes.Nodes.Count)
            Assert.Equal("Jane Doe", f.sFullName.Text)
        End Using
        File.Delete(name)
    End Sub

End Class
