''' <summary>
''' Lists serial ports on load, passes the settings text to formEditCMD and hides itself, then a
''' timer polls bPreviewCMDFlag; once the flag leaves 0 the timer stops, and only 1 writes
''' sCOMSENDBUF plus a carriage return to the chosen port.
''' </summary>
Public Class Form1
    Public sCOMSENDBUF As String 'COM send buffer
    Public bPreviewCMDFlag As Byte '0 = preview open, 1 = send to COM, 2 = cancel preview

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cbxCOMPort.Items.AddRange(SerialPort.GetPortNames())
    End Sub

    Private Sub btnDownload_Click(sender As Object, e As EventArgs) Handles btnDownload.Click
        formEditCMD.tbxCMDStrCheck.Text = tbxSetting.Text
        ' Reset so a 1 or 2 left from an earlier run cannot end the new wait on its first tick.
        bPreviewCMDFlag = 0
        Me.Hide()
        formEditCMD.Show()
        tmrPreview.Start()
    End Sub

    Private Sub tmrPreview_Tick(sender As Object, e As EventArgs) Handles tmrPreview.Tick
        If bPreviewCMDFlag = 0 Then Return
        tmrPreview.Stop()
        If bPreviewCMDFlag <> 1 Then Return
        Try
            Using port As New SerialPort(cbxCOMPort.Text)
                port.Open()
                port.Write(sCOMSENDBUF & vbCr)
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
