<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Version
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.VerName = New System.Windows.Forms.Label
        Me.VerNumber = New System.Windows.Forms.Label
        Me.VerOkay = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'VerName
        '
        Me.VerName.AutoSize = True
        Me.VerName.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.VerName.Location = New System.Drawing.Point(9, 9)
        Me.VerName.Name = "VerName"
        Me.VerName.TabIndex = 0
        '
        'VerNumber
        '
        Me.VerNumber.AutoSize = True
        Me.VerNumber.Location = New System.Drawing.Point(11, 40)
        Me.VerNumber.Name = "VerNumber"
        Me.VerNumber.TabIndex = 1
        '
        'VerOkay
        '
        Me.VerOkay.Location = New System.Drawing.Point(222, 63)
        Me.VerOkay.Margin = New System.Windows.Forms.Padding(0)
        Me.VerOkay.Name = "VerOkay"
        Me.VerOkay.Size = New System.Drawing.Size(101, 23)
        Me.VerOkay.TabIndex = 2
        Me.VerOkay.Text = "확인"
        Me.VerOkay.UseVisualStyleBackColor = True
        '
        'Version
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(331, 94)
        Me.Controls.Add(Me.VerOkay)
        Me.Controls.Add(Me.VerNumber)
        Me.Controls.Add(Me.VerName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Version"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "버전 정보"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents VerName As System.Windows.Forms.Label
    Friend WithEvents VerNumber As System.Windows.Forms.Label
    Friend WithEvents VerOkay As System.Windows.Forms.Button
End Class
