Imports AC_Calculator

' Windows Forms wants one form at a time on its thread.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Modal
    ' Runs run; a form that opens modally meanwhile is handed to act from a timer ticking in its
    ' loop. Returns that form's caption, or Nothing when none opened.
    Function Opened(run As Action, act As Action(Of Form)) As String
        Dim caption As String = Nothing
        ' A Windows Forms timer ticks through the UI thread's message loop, so it fires inside the
        ' nested loop that a modal form runs while run is still blocked.
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       ' Stopped first so a slow act, which may open its own modal
                                       ' loop, is not re-entered by later ticks.
                                       timer.Stop()
                                       ' The last entry of Application.OpenForms is taken as the
                                       ' form that just opened.
                                       Dim form = Application.OpenForms(Application.OpenForms.Count - 1)
                                       caption = form.Text
                                       act(form)
                                   End Sub
            timer.Start()
            run()
        End Using
        ' Stays Nothing when run returned before any tick, as for a calculation that showed no
        ' message.
        Return caption
    End Function
End Module

Public Class JobTests
    <Fact>
    Sub StartOpensMainFormWhoseButtonOpensTheCalculatorAsDialog()
        ' Running the application object directly makes the main form's loop the one in which the
        ' outer timer fires.
        Dim app As New AC_Calculator.My.MyApplication()
        ' Values are captured inside the callbacks and asserted only after every modal loop has
        ' unwound.
        Dim main As Form = Nothing, modal = False, residential = False, detailsShown = True, focused As Control = Nothing
        Opened(Sub() app.Run(New String() {}),
               Sub(form)
                   main = form
                   ' A nested Opened: the click blocks in ShowDialog, so the inner timer reaches
                   ' the calculator while the outer callback is still running.
                   Opened(Sub() DirectCast(form, Frm_Main).Cmd_Btu.PerformClick(),
                          Sub(dialog)
                              Dim btu = DirectCast(dialog, Frm_Btu)
                              modal = btu.Modal
                              residential = btu.RButton_Maskooni.Checked
                              detailsShown = btu.Groupbox_Details.Visible
                              focused = btu.ActiveControl
                              ' Cancelling ends the dialog's loop; closing the main form
                              ' afterwards ends app.Run and with it the outer Opened.
                              btu.CmdCancel.PerformClick()
                          End Sub)
                   form.Close()
               End Sub)
        Assert.IsType(Of Frm_Main)(main)
        Assert.True(modal)
        Assert.True(residential)
        Assert.False(detailsShown)
        Assert.Equal("TxtMeter", focused.Name)
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Sub CalculateOfficeAddsPersonsAndComputers()
        Using btu As New Frm_Btu
            ' Shown non-modally, so clicks run synchronously and no timer is needed.
            btu.Show()
            btu.RButton_Edari.Checked = True
            btu.TxtMeter.Text = "20"
            btu.Txt_Persons.Text = "2"
            btu.Txt_PC.Text = "1"
            btu.Cmd_Calculate.PerformClick()
            ' The same 20 square metres that give 8000 for a residence give 9500 as an office with
            ' two persons and one computer.
            Assert.Equal("9500", btu.Lbl_Result.Text)
        End Using
    End Sub

    <Fact>
    Sub AreaNotANumberShowsMessageAndKeepsResult()
        Using btu As New Frm_Btu
            btu.Show()
            btu.Lbl_Result.Text = "8000"
            btu.TxtMeter.Text = "abc"
            ' The text "abc" cannot be read as an area, so a message appears and the earlier
            ' result stays.
            Assert.Equal("Information", Opened(Sub() btu.Cmd_Calculate.PerformClick(), Sub(box) box.Close()))
            Assert.Equal("8000", btu.Lbl_Result.Text)
        End Using
    End Sub

    <Fact>
    Sub OfficeShowsDetailsAndResidentialHidesAndZeroesThem()
        Using btu As New Frm_Btu
            btu.Show()
            btu.RButton_Edari.Checked = True
            Assert.True(btu.Groupbox_Details.Visible)
            btu.Txt_Persons.Text = "3"
            btu.Txt_PC.Text = "2"
            ' Switching back to residential hides the details and resets both counts to "0", so
            ' they cannot leak into a residential result.
            btu.RButton_Maskooni.Checked = True
            Assert.False(btu.Groupbox_Details.Visible)
            Assert.Equal("0", btu.Txt_Persons.Text)
            Assert.Equal("0", btu.Txt_PC.Text)
        End Using
    End Sub

    <Fact>
    Sub ExitClosesDialogWithCancel()
        Using btu As New Frm_Btu
            Dim result As DialogResult
            ' ShowDialog blocks until Cancel is clicked from the timer, then returns its result
            ' into the captured variable.
            Opened(Sub() result = btu.ShowDialog(), Sub(dialog) btu.CmdCancel.PerformClick())
            Assert.Equal(DialogResult.Cancel, result)
            ' The dialog is hidden but not disposed until the Using block ends.
            Assert.False(btu.Visible)
        End Using
    End Sub
End Class
