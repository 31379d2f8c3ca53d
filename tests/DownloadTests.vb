''' <summary>
''' Drives the real forms end to end, answering the preview with OK or Cancel and comparing what the
''' script on the pty printed.
''' </summary>
Public Class DownloadTests
    ' Runs the job on the program's own forms, with the device stand-in on a pty; returns what it received.
    Private Shared Function Download(pressOK As Boolean) As String
        Dim device = Process.Start(New ProcessStartInfo("../../../../stubs/device.sh", "/tmp/ttyTEST") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Opening the port before the script creates this path would fail.
        Pump(Function() IO.File.Exists("/tmp/ttyTEST"))
        With MyProject.Forms
            .Form1.Show()
            .Form1.cbxCOMPort.Text = "/tmp/ttyTEST"
            .Form1.tbxSetting.Text = "SET A=1" & vbCrLf & "SET B=2" & vbLf & "SET C=3" 'Lf: a line typed under Mono
            .Form1.btnDownload.PerformClick()
            If pressOK Then .formEditCMD.btnCMDOK.PerformClick() Else .formEditCMD.btnCMDCancel.PerformClick()
            ' Once the timer stops, the tick that stopped it has already finished any write.
            Pump(Function() Not .Form1.tmrPreview.Enabled)
        End With
        ' Gives the script time to print what it received before it is killed.
        Threading.Thread.Sleep(500)
        device.Kill()
        Return device.StandardOutput.ReadToEnd()
    End Function

    Private Shared Sub Pump(done As Func(Of Boolean))
        Dim deadline = Date.Now.AddSeconds(5)
        ' Gives up after five seconds without reporting it, so a timeout surfaces only as a failed
        ' assertion.
        Do Until done() OrElse Date.Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    <Fact>
    Public Sub OKSendsEachCommandEndingInCr()
        ' CrLf and bare Lf input must both become one Cr per command, the last included.
        Assert.Equal("SET A=1" & vbCr & "SET B=2" & vbCr & "SET C=3" & vbCr, Download(True))
    End Sub

    <Fact>
    Public Sub CancelSendsNothingAndShowsForm1()
        Assert.Equal("", Download(False))
        Assert.Equal(2, MyProject.Forms.Form1.bPreviewCMDFlag)
        Assert.True(MyProject.Forms.Form1.Visible)
    End Sub
End Class
