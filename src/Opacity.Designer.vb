<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Opacity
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Opacity))
        Me.OpHscroll = New System.Windows.Forms.HScrollBar
        Me.OpOkay = New System.Windows.Forms.Button
        Me.OpCancel = New System.Windows.Forms.Button
        Me.OpLabel = New System.Windows.Forms.Label
        Me.OpP = New System.Windows.Forms.Label
        Me.OpD = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'OpHscroll
        '
        Me.OpHscroll.Location = New System.Drawing.Point(9, 42)
        Me.OpHscroll.Maximum = 109
        Me.OpHscroll.Name = "OpHscroll"
        Me.OpHscroll.Size = New System.Drawing.Size(314, 18)
        Me.OpHscroll.TabIndex = 0
        Me.OpHscroll.Value = 100
        '
        'OpOkay
        '
        Me.OpOkay.Location = New System.Drawing.Point(9, 67)
        Me.OpOkay.Margin = New System.Windows.Forms.Padding(0)
        Me.OpOkay.Name = "OpOkay"
        Me.OpOkay.Size = New System.Drawing.Size(101, 23)
        Me.OpOkay.TabIndex = 1
        Me.OpOkay.Text = "설정"
        Me.OpOkay.UseVisualStyleBackColor = True
        '
        'OpCancel
        '
        Me.OpCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.OpCancel.Location = New System.Drawing.Point(225, 67)
        Me.OpCancel.Margin = New System.Windows.Forms.Padding(0)
        Me.OpCancel.Name = "OpCancel"
        Me.OpCancel.Size = New System.Drawing.Size(98, 23)
        Me.OpCancel.TabIndex = 2
        Me.OpCancel.Text = "취소"
        Me.OpCancel.UseVisualStyleBackColor = True
        '
        'OpLabel
        '
        Me.OpLabel.AutoSize = True
        Me.OpLabel.Font = New System.Drawing.Font("굴림", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.OpLabel.Location = New System.Drawing.Point(4, 9)
        Me.OpLabel.Name = "OpLabel"
        Me.OpLabel.Size = New System.Drawing.Size(134, 27)
        Me.OpLabel.TabIndex = 3
        Me.OpLabel.Text = "불투명도 "
        '
        'OpP
        '
        Me.OpP.AutoSize = True
        Me.OpP.Font = New System.Drawing.Font("굴림", 24.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.OpP.Location = New System.Drawing.Point(196, 6)
        Me.OpP.Name = "OpP"
        Me.OpP.Size = New System.Drawing.Size(105, 33)
        Me.OpP.TabIndex = 4
        Me.OpP.Text = "100%"
        '
        'OpD
        '
        Me.OpD.Location = New System.Drawing.Point(118, 67)
        Me.OpD.Margin = New System.Windows.Forms.Padding(0)
        Me.OpD.Name = "OpD"
        Me.OpD.Size = New System.Drawing.Size(101, 23)
        Me.OpD.TabIndex = 5
        Me.OpD.Text = "기본값"
        Me.OpD.UseVisualStyleBackColor = True
        '
        'Opacity
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.OpCancel
        Me.ClientSize = New System.Drawing.Size(331, 94)
        Me.Controls.Add(Me.OpD)
        Me.Controls.Add(Me.OpP)
        Me.Controls.Add(Me.OpLabel)
        Me.Controls.Add(Me.OpCancel)
        Me.Controls.Add(Me.OpOkay)
        Me.Controls.Add(Me.OpHscroll)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Opacity"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "불투명도"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OpHscroll As System.Windows.Forms.HScrollBar
    Friend WithEvents OpOkay As System.Windows.Forms.Button
    Friend WithEvents OpCancel As System.Windows.Forms.Button
    Friend WithEvents OpLabel As System.Windows.Forms.Label
    Friend WithEvents OpP As System.Windows.Forms.Label
    Friend WithEvents OpD As System.Windows.Forms.Button
End Class
