Public Class Agreement
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        ' Returns Abort rather than the designer's Cancel, so Cancel and Esc stay distinguishable
        ' from Decline.
        Me.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.Close()
    End Sub

    Private Sub chk_accept_CheckedChanged(sender As Object, e As EventArgs) Handles chk_accept.CheckedChanged
        ' Accept works only while the box is ticked, so Enter cannot accept early.
        OK_Button.Enabled = chk_accept.Checked
    End Sub

    Private Sub Agreement_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        WebBrowser1.DocumentText = My.Settings.FutureAgreementText
    End Sub

    Private Sub But_decline_Click(sender As Object, e As EventArgs) Handles But_decline.Click
        ' Decline returns Cancel, the value a caller must read as refusal.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

    End Sub
End Class
