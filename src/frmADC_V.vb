' Converts an ADC count to volts at 8, 10 and 12 bits against a reference voltage: the reverse of
' frmV_ADC. Calculate resets any invalid entry with a message, multiplies the count by each
' width's step size and writes the rounded volts to the read-only boxes. The Calculate button and
' focusing the ADC value box both run it.
Public Class frmADC_V
    Private Sub btnClr2_Click(sender As Object, e As EventArgs) Handles btnClr2.Click
        txtAD2.Text = "0"
        txt8b2.Text = "0"
        txt10b2.Text = "0"
        txt12b2.Text = "0"
        txtAD2.Select()
    End Sub


    Private Sub btnCalc2_Click(sender As Object, e As EventArgs) Handles btnCalc2.Click
        Call Calculate()
        btnClr2.Select()
    End Sub


    Private Sub Calculate()


        If IsNumeric(txtVref2.Text) = False Then
            txtVref2.Text = "5.00"
            MessageBox.Show("Please Enter a Valid Number for VREF+ Value", "Entry Error")
            txtVref2.Select()
        End If
        If IsNumeric(txtAD2.Text) = False Then
            txtAD2.Text = "0"
            MessageBox.Show("Please Enter a Valid Number for ADC Value", "Entry Error")
            txtAD2.Select()
        End If

        Dim LSB8 As Decimal = (CDec(txtVref2.Text)) / 255
        Dim LSB10 As Decimal = (CDec(txtVref2.Text)) / 1023
        Dim LSB12 As Decimal = (CDec(txtVref2.Text)) / 4095


        ' Example: a count of 200 against 5.00 gives 3.9216, 0.9775 and 0.2442.
        Dim Volts8 As Decimal = Math.Round(CDbl(txtAD2.Text) * LSB8, 4)
        Dim Volts10 As Decimal = Math.Round(CDbl(txtAD2.Text) * LSB10, 4)
        Dim Volts12 As Decimal = Math.Round(CDbl(txtAD2.Text) * LSB12, 4)

        txt8b2.Text = Str(Volts8)
        txt10b2.Text = Str(Volts10)
        txt12b2.Text = Str(Volts12)

    End Sub

    Private Sub btnADC_Click(sender As Object, e As EventArgs) Handles btnADC.Click
        ' Hides rather than closes, so this form's entries are kept.
        Me.Hide()
        frmV_ADC.Show()
    End Sub

    Private Sub txtAD2_Enter(sender As Object, e As EventArgs) Handles txtAD2.Enter
        Call Calculate()
    End Sub

    Private Sub frmADC_V_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The hidden main form would keep the program running.
        frmV_ADC.Close()
    End Sub
End Class
