<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class insertexist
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(insertexist))
        Me.InsertExistOK = New System.Windows.Forms.Button()
        Me.InsertExistLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'InsertExistOK
        '
        Me.InsertExistOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InsertExistOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.InsertExistOK.Location = New System.Drawing.Point(201, 164)
        Me.InsertExistOK.Name = "InsertExistOK"
        Me.InsertExistOK.Size = New System.Drawing.Size(75, 23)
        Me.InsertExistOK.TabIndex = 0
        Me.InsertExistOK.Text = "&OK"
        '
        'InsertExistLabel
        '
        Me.InsertExistLabel.AutoSize = True
        Me.InsertExistLabel.Location = New System.Drawing.Point(10, 9)
        Me.InsertExistLabel.Name = "InsertExistLabel"
        Me.InsertExistLabel.Size = New System.Drawing.Size(219, 156)
        Me.InsertExistLabel.TabIndex = 1
        Me.InsertExistLabel.Text = resources.GetString("InsertExistLabel.Text")
        '
        'insertexist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.InsertExistOK
        Me.ClientSize = New System.Drawing.Size(288, 199)
        Me.Controls.Add(Me.InsertExistLabel)
        Me.Controls.Add(Me.InsertExistOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "insertexist"
        Me.Padding = New System.Windows.Forms.Padding(9)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Tutorial: Existing Insert"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents InsertExistOK As System.Windows.Forms.Button
    Friend WithEvents InsertExistLabel As System.Windows.Forms.Label
End Class
