''' <summary>
''' Shows exported text in txExport and copies all of it to the clipboard.
''' </summary>
Public Class textview
    Private Sub btCopyAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCopyAll.Click
        Clipboard.SetText(txExport.Text)
    End Sub
End Class
