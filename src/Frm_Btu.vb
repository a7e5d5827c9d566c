''' <summary>
''' Clicking calculate hands the meter, persons and PC textboxes, the result label and two checkbox
''' states to Calculates.BtuCalculator. Checking RButton_Maskooni hides Groupbox_Details, and hiding
''' it resets the persons and PC fields to 0.
''' </summary>
Public Class Frm_Btu
    Private Sub CmdCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_Calculate.Click
        Calculates.BtuCalculator(TxtMeter, Lbl_Result, CheckBox_tabageAkhar.Checked, CheckBox_Asle19.Checked, Txt_Persons, Txt_PC)
    End Sub
    Private Sub Frm_Btu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TxtMeter.Focus()
    End Sub
    Private Sub RButton_Maskooni_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RButton_Maskooni.CheckedChanged
        Groupbox_Details.Visible = Not RButton_Maskooni.Checked
    End Sub
    Private Sub Groupbox_Details_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Groupbox_Details.VisibleChanged
        If Groupbox_Details.Visible = False Then
            ' Zeroing on hide means values typed earlier do not reach BtuCalculator while the
            ' group is hidden.
            Txt_Persons.Text = 0
            Txt_PC.Text = 0
        End If
    End Sub
End Class
