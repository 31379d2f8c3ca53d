<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formEditCMD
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
        Me.tbxCMDStrCheck = New System.Windows.Forms.TextBox()
        Me.btnCMDOK = New System.Windows.Forms.Button()
        Me.btnCMDCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'tbxCMDStrCheck
        '
        Me.tbxCMDStrCheck.Location = New System.Drawing.Point(8, 9)
        Me.tbxCMDStrCheck.Multiline = True
        Me.tbxCMDStrCheck.Name = "tbxCMDStrCheck"
        Me.tbxCMDStrCheck.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbxCMDStrCheck.Size = New System.Drawing.Size(628, 415)
        Me.tbxCMDStrCheck.TabIndex = 0
        '
        'btnCMDOK
        '
        Me.btnCMDOK.Location = New System.Drawing.Point(351, 430)
        Me.btnCMDOK.Name = "btnCMDOK"
        Me.btnCMDOK.Size = New System.Drawing.Size(143, 34)
        Me.btnCMDOK.TabIndex = 1
        Me.btnCMDOK.Text = "OK"
        Me.btnCMDOK.UseVisualStyleBackColor = True
        '
        'btnCMDCancel
        '
        Me.btnCMDCancel.Location = New System.Drawing.Point(500, 430)
        Me.btnCMDCancel.Name = "btnCMDCancel"
        Me.btnCMDCancel.Size = New System.Drawing.Size(136, 34)
        Me.btnCMDCancel.TabIndex = 2
        Me.btnCMDCancel.Text = "Cancel"
        Me.btnCMDCancel.UseVisualStyleBackColor = True
        '
        'formEditCMD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(643, 476)
        Me.Controls.Add(Me.btnCMDCancel)
        Me.Controls.Add(Me.btnCMDOK)
        Me.Controls.Add(Me.tbxCMDStrCheck)
        Me.Name = "formEditCMD"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Download Setting Preview "
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbxCMDStrCheck As System.Windows.Forms.TextBox
    Friend WithEvents btnCMDOK As System.Windows.Forms.Button
    Friend WithEvents btnCMDCancel As System.Windows.Forms.Button
End Class
