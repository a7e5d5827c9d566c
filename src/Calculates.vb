''' <summary>
''' Validates the floor area, person count and computer count typed into three text boxes, then
''' writes an estimated cooling load into a label. The load is area times a per-square-metre rate
''' picked by the two flags, plus 500 for each person and each computer. On bad input it shows a
''' message and focuses and selects the offending box instead of calculating.
''' </summary>
Module Calculates
    Public Function BtuCalculator(ByVal InputMeter_TextBox As TextBox, ByVal OutputBtu_Result As Label, ByVal TabageAkhar_CheckBox As Boolean, ByVal Asle19_CheckBox As Boolean, ByVal TxtPersons As TextBox, ByVal TxtPC As TextBox)

        ' The text is compared with numbers through implicit string-to-number conversion, so this
        ' numeric check must come first.
        If Not IsNumeric(InputMeter_TextBox.Text) Then
            MessageBox.Show("متراژ را به عدد وارد كنيد", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            InputMeter_TextBox.Focus()
            InputMeter_TextBox.SelectAll()
        ElseIf InputMeter_TextBox.Text <= 0 Then
            MessageBox.Show("عدد وارد شده بايد بزرگتر از صفر باشد", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            InputMeter_TextBox.Focus()
            InputMeter_TextBox.SelectAll()
        Else
            If Not IsNumeric(TxtPersons.Text) Then
                ' An empty box counts as zero and is rewritten as "0", so the later comparison and
                ' multiplication have a number to convert.
                If TxtPersons.Text = "" Then
                    TxtPersons.Text = 0
                Else
                    MessageBox.Show("تعداد ميانگين افراد حاضر در محيط را به عدد وارد كنيد", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    TxtPersons.Focus()
                    TxtPersons.SelectAll()
                    Exit Function
                End If
            End If
            ' A negative count ends with only the message, because the calculation sits in the
            ' Else branch.
            If TxtPersons.Text < 0 Then
                MessageBox.Show("عدد وارد شده بايد بزرگتر از صفر باشد", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                TxtPersons.Focus()
                TxtPersons.SelectAll()
            Else
                If Not IsNumeric(TxtPC.Text) Then
                    If TxtPC.Text = "" Then
                        TxtPC.Text = 0
                    Else
                        MessageBox.Show("تعداد ميانگين كامپيوترها حاضر در محيط را به عدد وارد كنيد", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        TxtPC.Focus()
                        TxtPC.SelectAll()
                        Exit Function
                    End If
                End If
                If TxtPC.Text < 0 Then
                    MessageBox.Show("عدد وارد شده بايد بزرگتر از صفر باشد", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    TxtPC.Focus()
                    TxtPC.SelectAll()
                Else
                    ' Stored as an Integer, so fractional counts are rounded; for example, 2
                    ' persons and 1 computer give 1500.
                    Dim OtherBtus% = (TxtPC.Text * 500) + (TxtPersons.Text * 500)
                    ' When both flags are true, the 350 rate wins. With neither set, 20 m² with
                    ' 1500 extra gives 20×400+1500 = 9500.
                    If Asle19_CheckBox = True Then
                        OutputBtu_Result.Text = (InputMeter_TextBox.Text * 350) + OtherBtus%
                    ElseIf TabageAkhar_CheckBox = True Then
                        OutputBtu_Result.Text = (InputMeter_TextBox.Text * 450) + OtherBtus%
                    Else
                        OutputBtu_Result.Text = (InputMeter_TextBox.Text * 400) + OtherBtus%
                    End If
                    ' Area is reselected after a successful result so a new value can be typed
                    ' straight away.
                    InputMeter_TextBox.Focus()
                    InputMeter_TextBox.SelectAll()
                End If
            End If

        End If
    End Function
End Module
