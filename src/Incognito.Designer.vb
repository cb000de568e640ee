<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Incognito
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
        Me.txtGrayCode = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'txtGrayCode
        '
        Me.txtGrayCode.Location = New System.Drawing.Point(12, 12)
        Me.txtGrayCode.Name = "txtGrayCode"
        Me.txtGrayCode.Size = New System.Drawing.Size(268, 120)
        Me.txtGrayCode.TabIndex = 0
        Me.txtGrayCode.Visible = False
        '
        'Incognito
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 144)
        Me.Controls.Add(Me.txtGrayCode)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Incognito"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Incognito"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtGrayCode As System.Windows.Forms.TextBox
End Class
