<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Main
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
        Me.Cmd_Btu = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Cmd_Btu
        '
        Me.Cmd_Btu.Location = New System.Drawing.Point(12, 12)
        Me.Cmd_Btu.Name = "Cmd_Btu"
        Me.Cmd_Btu.Size = New System.Drawing.Size(176, 23)
        Me.Cmd_Btu.TabIndex = 0
        Me.Cmd_Btu.Text = "محاسبه Btu"
        Me.Cmd_Btu.UseVisualStyleBackColor = True
        '
        'Frm_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(200, 47)
        Me.Controls.Add(Me.Cmd_Btu)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.MaximizeBox = False
        Me.Name = "Frm_Main"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "محاسبه گر كولر"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Cmd_Btu As System.Windows.Forms.Button
End Class
