''' <summary>
''' Main window whose Cmd_Btu button opens Frm_Btu modally, waiting until it closes.
''' </summary>
Public Class Frm_Main
    Private Sub Cmd_Btu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_Btu.Click
        Frm_Btu.ShowDialog()
    End Sub
End Class
