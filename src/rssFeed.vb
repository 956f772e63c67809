''' <summary>
''' Reads an XML or RSS document from the address in TextBoxWebAddress into a shared DataSet and
''' shows that DataSet's XML text in Label1.
''' </summary>
Public Class rssFeed

    Public objDataset As New DataSet

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Application.Exit()
    End Sub

    Private Sub ButtonGet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGet.Click
        Try
            ' In VB, comparing a string with Nothing compares it with the empty string, so blank
            ' or whitespace-only input skips the load.
            If TextBoxWebAddress.Text.Trim <> Nothing Then
                ' The text is passed to ReadXml as a URL or file path, and Auto infers the schema
                ' from the feed. Reset drops the previous feed's tables first.
                objDataset.Reset()
                objDataset.ReadXml(TextBoxWebAddress.Text.Trim, XmlReadMode.Auto)
                Label1.Text = objDataset.GetXml()
            End If
        Catch ex As Exception
            ' A fresh DataSet replaces any tables left over from a failed read.
            objDataset = New DataSet
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub dgViewPreview_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim row As Integer = 0
        Dim column As Integer = 0
        Dim objString As String = Nothing
        Try
            ' Always reads row 0, column 0 of the third table, whatever was clicked; a DataSet
            ' with fewer than three tables throws, and the error message is shown.
            objString = objDataset.Tables(2).Rows(row).Item(column)
            MessageBox.Show(objString, "Selected text", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub rssFeed_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
