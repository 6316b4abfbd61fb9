' Converts a voltage to 8-, 10- and 12-bit ADC counts against a reference voltage. Calculate
' resets any invalid entry with a message, divides the input by each width's step size and writes
' the rounded counts to the read-only boxes. The Calculate button and focusing the voltage box
' both run it.
Public Class frmV_ADC
    Private Sub btnClr1_Click(sender As Object, e As EventArgs) Handles btnClr1.Click
        txtAD1.Text = "0"
        txt8b1.Text = "0"
        txt10b1.Text = "0"
        txt12b1.Text = "0"
        txtAD1.Select()
    End Sub


    Private Sub btnCalc1_Click(sender As Object, e As EventArgs) Handles btnCalc1.Click
        Call Calculate()
        btnClr1.Select()
    End Sub


    Private Sub Calculate()


        ' The box is reset before CDec runs, so the conversion parses the default instead of
        ' failing.
        If IsNumeric(txtVref1.Text) = False OrElse CDec(txtVref1.Text) = 0 Then
            txtVref1.Text = "5.00"
            MessageBox.Show("Please Enter a Valid Number for VREF+ Value", "Entry Error")
            txtVref1.Select()
        End If
        Dim Vref As Decimal = CDec(txtVref1.Text)
        If IsNumeric(txtAD1.Text) = False Then
            txtAD1.Text = "0"
            MessageBox.Show("Please Enter a Valid Number for ADC Value", "Entry Error")
            txtAD1.Select()
        End If
        Dim ADC_Value As Decimal = CDec(txtAD1.Text)

        ' The lines below re-read txtAD1, so after this reset every count comes out zero.
        If ADC_Value > Vref Then
            txtAD1.Text = "0"
            MessageBox.Show("Volts Cannot Exceed VREF+", "Entry Error")
            txtAD1.Select()
        End If

        ' Step size is the reference over the top code, e.g. 5.00/255 ≈ 0.0196 V.
        Dim LSB8 As Decimal = (CDec(txtVref1.Text)) / 255
        Dim LSB10 As Decimal = (CDec(txtVref1.Text)) / 1023
        Dim LSB12 As Decimal = (CDec(txtVref1.Text)) / 4095


        ' Example: 2.5 V against 5.00 gives 127.5, 511.5 and 2047.5.
        Dim ADC8 As Decimal = Math.Round(CDbl(txtAD1.Text) / LSB8, 2)
        Dim ADC10 As Decimal = Math.Round(CDbl(txtAD1.Text) / LSB10, 2)
        Dim ADC12 As Decimal = Math.Round(CDbl(txtAD1.Text) / LSB12, 2)

        ' Str puts a leading space before non-negative numbers.
        txt8b1.Text = Str(ADC8)
        txt10b1.Text = Str(ADC10)
        txt12b1.Text = Str(ADC12)

    End Sub

    Private Sub btnVolts_Click(sender As Object, e As EventArgs) Handles btnVolts.Click
        ' Hides rather than closes, so this form's entries are kept.
        Me.Hide()
        frmADC_V.Show()
    End Sub

    Private Sub txtVref1_Enter(sender As Object, e As EventArgs) Handles txtVref1.Enter
    End Sub

    Private Sub txtAD1_Enter(sender As Object, e As EventArgs) Handles txtAD1.Enter
        Call Calculate()
    End Sub
End Class
