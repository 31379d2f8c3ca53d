<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.cbxCOMPort = New System.Windows.Forms.ComboBox()
        Me.tbxSetting = New System.Windows.Forms.TextBox()
        Me.btnDownload = New System.Windows.Forms.Button()
        Me.tmrPreview = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'cbxCOMPort
        '
        Me.cbxCOMPort.Location = New System.Drawing.Point(8, 9)
        Me.cbxCOMPort.Name = "cbxCOMPort"
        Me.cbxCOMPort.Size = New System.Drawing.Size(200, 20)
        Me.cbxCOMPort.TabIndex = 0
        '
        'tbxSetting
        '
        Me.tbxSetting.Location = New System.Drawing.Point(8, 36)
        Me.tbxSetting.Multiline = True
        Me.tbxSetting.Name = "tbxSetting"
        Me.tbxSetting.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbxSetting.Size = New System.Drawing.Size(628, 388)
        Me.tbxSetting.TabIndex = 1
        '
        'btnDownload
        '
        Me.btnDownload.Location = New System.Drawing.Point(493, 430)
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.Size = New System.Drawing.Size(143, 34)
        Me.btnDownload.TabIndex = 2
        Me.btnDownload.Text = "Download"
        Me.btnDownload.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(643, 476)
        Me.Controls.Add(Me.btnDownload)
        Me.Controls.Add(Me.tbxSetting)
        Me.Controls.Add(Me.cbxCOMPort)
        Me.Name = "Form1"
        Me.Text = "Configurator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cbxCOMPort As System.Windows.Forms.ComboBox
    Friend WithEvents tbxSetting As System.Windows.Forms.TextBox
    Friend WithEvents btnDownload As System.Windows.Forms.Button
    Friend WithEvents tmrPreview As System.Windows.Forms.Timer
End Class
