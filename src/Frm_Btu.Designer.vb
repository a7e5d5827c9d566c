<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Btu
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckBox_Asle19 = New System.Windows.Forms.CheckBox
        Me.CheckBox_tabageAkhar = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TxtMeter = New System.Windows.Forms.TextBox
        Me.CmdCancel = New System.Windows.Forms.Button
        Me.Lbl_Result = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Cmd_Calculate = New System.Windows.Forms.Button
        Me.RButton_Maskooni = New System.Windows.Forms.RadioButton
        Me.RButton_Edari = New System.Windows.Forms.RadioButton
        Me.RButton_Tejari = New System.Windows.Forms.RadioButton
        Me.Groupbox_Details = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Txt_PC = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Txt_Persons = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox1.SuspendLayout()
        Me.Groupbox_Details.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox_Asle19)
        Me.GroupBox1.Controls.Add(Me.CheckBox_tabageAkhar)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TxtMeter)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 109)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(325, 93)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "مشخصات محيط"
        '
        'CheckBox_Asle19
        '
        Me.CheckBox_Asle19.AutoSize = True
        Me.CheckBox_Asle19.Location = New System.Drawing.Point(98, 64)
        Me.CheckBox_Asle19.Name = "CheckBox_Asle19"
        Me.CheckBox_Asle19.Size = New System.Drawing.Size(218, 17)
        Me.CheckBox_Asle19.TabIndex = 7
        Me.CheckBox_Asle19.Text = "اصل 19 در ساخت و ساز رعايت شده است"
        Me.CheckBox_Asle19.UseVisualStyleBackColor = True
        '
        'CheckBox_tabageAkhar
        '
        Me.CheckBox_tabageAkhar.AutoSize = True
        Me.CheckBox_tabageAkhar.Location = New System.Drawing.Point(135, 41)
        Me.CheckBox_tabageAkhar.Name = "CheckBox_tabageAkhar"
        Me.CheckBox_tabageAkhar.Size = New System.Drawing.Size(181, 17)
        Me.CheckBox_tabageAkhar.TabIndex = 6
        Me.CheckBox_tabageAkhar.Text = "واحد در طبقه آخر واقع شده است."
        Me.CheckBox_tabageAkhar.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(262, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "متراژ محيط"
        '
        'TxtMeter
        '
        Me.TxtMeter.Location = New System.Drawing.Point(195, 14)
        Me.TxtMeter.Name = "TxtMeter"
        Me.TxtMeter.Size = New System.Drawing.Size(58, 21)
        Me.TxtMeter.TabIndex = 5
        Me.TxtMeter.Text = "0"
        '
        'CmdCancel
        '
        Me.CmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CmdCancel.Location = New System.Drawing.Point(56, 227)
        Me.CmdCancel.Name = "CmdCancel"
        Me.CmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.CmdCancel.TabIndex = 9
        Me.CmdCancel.Text = "خروج"
        Me.CmdCancel.UseVisualStyleBackColor = True
        '
        'Lbl_Result
        '
        Me.Lbl_Result.AutoSize = True
        Me.Lbl_Result.Location = New System.Drawing.Point(196, 205)
        Me.Lbl_Result.Name = "Lbl_Result"
        Me.Lbl_Result.Size = New System.Drawing.Size(0, 13)
        Me.Lbl_Result.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(269, 205)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Btu مورد نياز:"
        '
        'Cmd_Calculate
        '
        Me.Cmd_Calculate.Location = New System.Drawing.Point(261, 227)
        Me.Cmd_Calculate.Name = "Cmd_Calculate"
        Me.Cmd_Calculate.Size = New System.Drawing.Size(75, 23)
        Me.Cmd_Calculate.TabIndex = 8
        Me.Cmd_Calculate.Text = "محاسبه"
        Me.Cmd_Calculate.UseVisualStyleBackColor = True
        '
        'RButton_Maskooni
        '
        Me.RButton_Maskooni.AutoSize = True
        Me.RButton_Maskooni.Checked = True
        Me.RButton_Maskooni.Location = New System.Drawing.Point(24, 20)
        Me.RButton_Maskooni.Name = "RButton_Maskooni"
        Me.RButton_Maskooni.Size = New System.Drawing.Size(68, 17)
        Me.RButton_Maskooni.TabIndex = 0
        Me.RButton_Maskooni.TabStop = True
        Me.RButton_Maskooni.Text = "مسكوني"
        Me.RButton_Maskooni.UseVisualStyleBackColor = True
        '
        'RButton_Edari
        '
        Me.RButton_Edari.AutoSize = True
        Me.RButton_Edari.Location = New System.Drawing.Point(42, 43)
        Me.RButton_Edari.Name = "RButton_Edari"
        Me.RButton_Edari.Size = New System.Drawing.Size(50, 17)
        Me.RButton_Edari.TabIndex = 1
        Me.RButton_Edari.Text = "اداري"
        Me.RButton_Edari.UseVisualStyleBackColor = True
        '
        'RButton_Tejari
        '
        Me.RButton_Tejari.AutoSize = True
        Me.RButton_Tejari.Location = New System.Drawing.Point(42, 66)
        Me.RButton_Tejari.Name = "RButton_Tejari"
        Me.RButton_Tejari.Size = New System.Drawing.Size(52, 17)
        Me.RButton_Tejari.TabIndex = 2
        Me.RButton_Tejari.TabStop = True
        Me.RButton_Tejari.Text = "تجاري"
        Me.RButton_Tejari.UseVisualStyleBackColor = True
        '
        'Groupbox_Details
        '
        Me.Groupbox_Details.Controls.Add(Me.Label6)
        Me.Groupbox_Details.Controls.Add(Me.Txt_PC)
        Me.Groupbox_Details.Controls.Add(Me.Label5)
        Me.Groupbox_Details.Controls.Add(Me.Label4)
        Me.Groupbox_Details.Controls.Add(Me.Txt_Persons)
        Me.Groupbox_Details.Controls.Add(Me.Label3)
        Me.Groupbox_Details.Location = New System.Drawing.Point(12, 12)
        Me.Groupbox_Details.Name = "Groupbox_Details"
        Me.Groupbox_Details.Size = New System.Drawing.Size(221, 91)
        Me.Groupbox_Details.TabIndex = 8
        Me.Groupbox_Details.TabStop = False
        Me.Groupbox_Details.Text = "جزئيات"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 45)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(119, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "كامپيوتر در محيط هست."
        '
        'Txt_PC
        '
        Me.Txt_PC.Location = New System.Drawing.Point(137, 42)
        Me.Txt_PC.Name = "Txt_PC"
        Me.Txt_PC.Size = New System.Drawing.Size(43, 21)
        Me.Txt_PC.TabIndex = 4
        Me.Txt_PC.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(183, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "تعداد"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(29, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(102, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "نفر در محيط هستند."
        '
        'Txt_Persons
        '
        Me.Txt_Persons.Location = New System.Drawing.Point(137, 19)
        Me.Txt_Persons.Name = "Txt_Persons"
        Me.Txt_Persons.Size = New System.Drawing.Size(43, 21)
        Me.Txt_Persons.TabIndex = 3
        Me.Txt_Persons.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(184, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "تعداد"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RButton_Tejari)
        Me.GroupBox3.Controls.Add(Me.RButton_Maskooni)
        Me.GroupBox3.Controls.Add(Me.RButton_Edari)
        Me.GroupBox3.Location = New System.Drawing.Point(239, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(98, 91)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "كاربرد محيط"
        '
        'Frm_Btu
        '
        Me.AcceptButton = Me.Cmd_Calculate
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CmdCancel
        Me.ClientSize = New System.Drawing.Size(350, 258)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Groupbox_Details)
        Me.Controls.Add(Me.Cmd_Calculate)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Lbl_Result)
        Me.Controls.Add(Me.CmdCancel)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Btu"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "محاسبه Btu"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Groupbox_Details.ResumeLayout(False)
        Me.Groupbox_Details.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtMeter As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_Asle19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_tabageAkhar As System.Windows.Forms.CheckBox
    Friend WithEvents CmdCancel As System.Windows.Forms.Button
    Friend WithEvents Lbl_Result As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Cmd_Calculate As System.Windows.Forms.Button
    Friend WithEvents RButton_Maskooni As System.Windows.Forms.RadioButton
    Friend WithEvents RButton_Edari As System.Windows.Forms.RadioButton
    Friend WithEvents RButton_Tejari As System.Windows.Forms.RadioButton
    Friend WithEvents Groupbox_Details As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Txt_PC As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Txt_Persons As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
