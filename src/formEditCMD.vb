Imports System.Windows.Forms
Public Class formEditCMD
    Private Sub btnCMDCancel_Click(sender As Object, e As EventArgs) Handles btnCMDCancel.Click
        Me.Hide()
        Form1.Show()
        Form1.bPreviewCMDFlag = 2 'cancel preview
    End Sub

    Private Sub btnCMDOK_Click(sender As Object, e As EventArgs) Handles btnCMDOK.Click
        ' TextBox lines end in CrLf (typed ones in Lf under Mono); the send buffer gets bare Cr,
        ' so "A"+CrLf+"B" becomes "A"+Cr+"B".
        Form1.sCOMSENDBUF = tbxCMDStrCheck.Text.Replace(vbCrLf, vbCr).Replace(vbLf, vbCr)
        Me.Hide()
        Form1.Show()

        Form1.bPreviewCMDFlag = 1 'send to COM
    End Sub
End Class
