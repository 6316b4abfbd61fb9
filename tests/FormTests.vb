' Drives both screens through the default instances that the program itself uses.
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new FormTests for each test, so this field reads the default instance current
    ''' at that moment, the same object the program's startup and frmADC_V's buttons show and close.
    ''' </summary>
    Private ReadOnly V_ADC As ADC_Calc.frmV_ADC = ADC_Calc.My.MyProject.Forms.frmV_ADC

    ''' <summary>
    ''' Setting a default instance to Nothing disposes it, so the next test's read of the property
    ''' makes a fresh form with default entries.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ADC_Calc.My.MyProject.Forms.frmADC_V = Nothing
        ADC_Calc.My.MyProject.Forms.frmV_ADC = Nothing
    End Sub

    ''' <summary>
    ''' Subclasses the application class only to reach its protected OnCreateMainForm, which sets
    ''' MainForm without starting a message loop.
    ''' </summary>
    Private Class Start
        Inherits ADC_Calc.My.MyApplication
        Function MainFormMade() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    ''' <summary>
    ''' DoEvents lets the shown form finish loading, so later Select calls can move focus and raise
    ''' the boxes' Enter handlers.
    ''' </summary>
    Private Shared Function Shown(Of T As Form)(form As T) As T
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ' Runs act, closing each "Entry Error" message box it opens; returns how many opened.
    Private Shared Function ErrorsShownBy(act As Action) As Integer
        Dim seen = 0
        ' This Timer ticks on the thread's message loop, which a modal MessageBox keeps running,
        ' so a tick can close the box and let the calculation go on.
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms
                                        ' One close per tick, because closing changes OpenForms
                                        ' during its enumeration; a second box in the same act is
                                        ' caught on a later tick.
                                        If box.Text = "Entry Error" Then seen += 1 : box.Close() : Exit For
                                    Next
                                End Sub
        closer.Start()
        act()
        ' Stops the timer so it cannot close boxes in later tests.
        closer.Dispose()
        Return seen
    End Function

    Private Shared Function Results(ParamArray boxes As TextBox()) As String()
        Return Array.ConvertAll(boxes, Function(b) b.Text)
    End Function

    <Fact>
    Sub StartOpensTheAdcValueCalculator()
        Dim made = New Start().MainFormMade()
        Assert.Same(V_ADC, made)
        Assert.Equal("ADC Value Calculator", made.Text)
    End Sub

    <Fact>
    Sub CalculateAndEnteringVoltsGiveCounts()
        Dim f = Shown(V_ADC)
        f.txtAD1.Text = "2.5"
        f.btnCalc1.PerformClick()
        ' These equal 2.5/5.00 times 255, 1023 and 4095; Str puts a space before a non-negative
        ' number.
        Assert.Equal({" 127.5", " 511.5", " 2047.5"}, Results(f.txt8b1, f.txt10b1, f.txt12b1))
        f.txtVref1.Select()
        f.txtAD1.Text = "1.25"
        ' Focus moved away first, so this raises Enter and recalculates without a click:
        ' 1.25/5.00×255 gives 63.75.
        f.txtAD1.Select()
        Assert.Equal(" 63.75", f.txt8b1.Text)
    End Sub

    <Fact>
    Sub EntryErrorsResetTheBox()
        Dim f = Shown(V_ADC)
        f.txtVref1.Text = "abc"
        f.txtAD1.Text = "2.5"
        Assert.Equal(1, ErrorsShownBy(AddressOf f.btnCalc1.PerformClick))
        Assert.Equal({"5.00", " 127.5"}, Results(f.txtVref1, f.txt8b1))
        f.txtAD1.Text = "x"
        Assert.Equal(1, ErrorsShownBy(AddressOf f.btnCalc1.PerformClick))
        Assert.Equal("0", f.txtAD1.Text)
        f.txtAD1.Text = "6"
        ' A volts entry of 6, above the 5.00 reference, also counts as an entry error and zeroes
        ' every count.
        Assert.Equal(1, ErrorsShownBy(AddressOf f.btnCalc1.PerformClick))
        Assert.Equal({"0", " 0", " 0", " 0"}, Results(f.txtAD1, f.txt8b1, f.txt10b1, f.txt12b1))
        ' A zero VREF+ would make the step size zero.
        f.txtVref1.Text = "0"
        Assert.Equal(1, ErrorsShownBy(AddressOf f.btnCalc1.PerformClick))
        Assert.Equal({"5.00", " 0"}, Results(f.txtVref1, f.txt8b1))
    End Sub

    <Fact>
    Sub ClearResetsVoltsAndCounts()
        Dim f = Shown(V_ADC)
        f.txtAD1.Text = "2.5"
        f.btnCalc1.PerformClick()
        f.btnClr1.PerformClick()
        ' Clear selects the Volts box, whose entering recalculates: Str writes zero as " 0".
        Assert.Equal({"5.00", "0", " 0", " 0", " 0"}, Results(f.txtVref1, f.txtAD1, f.txt8b1, f.txt10b1, f.txt12b1))
    End Sub

    <Fact>
    Sub CalcVoltsShowsTheVoltsScreen()
        Shown(V_ADC).btnVolts.PerformClick()
        Assert.False(V_ADC.Visible)
        Assert.True(ADC_Calc.My.MyProject.Forms.frmADC_V.Visible)
    End Sub

    <Fact>
    Sub CountsGiveVolts()
        Dim f = Shown(ADC_Calc.My.MyProject.Forms.frmADC_V)
        f.txtAD2.Text = "200"
        f.btnCalc2.PerformClick()
        ' Compared as numbers: Mono's Str writes 0.9775 as " .9775".
        Assert.Equal({3.9216D, 0.9775D, 0.2442D}, Array.ConvertAll(Results(f.txt8b2, f.txt10b2, f.txt12b2), Function(t) CDec(t)))
        ' 100×5.00/255 is 1.96078…, which rounds to 1.9608 at four places.
        f.txtVref2.Select()
        f.txtAD2.Text = "100"
        f.txtAD2.Select()
        Assert.Equal(" 1.9608", f.txt8b2.Text)
    End Sub

    <Fact>
    Sub VoltsScreenEntryErrorsResetTheBox()
        Dim f = Shown(ADC_Calc.My.MyProject.Forms.frmADC_V)
        f.txtVref2.Text = "abc"
        f.txtAD2.Text = "x"
        ' Calculate shows one message per invalid box, then goes on with the reset values, so
        ' every result is zero.
        Assert.Equal(2, ErrorsShownBy(AddressOf f.btnCalc2.PerformClick))
        Assert.Equal({"5.00", "0", " 0"}, Results(f.txtVref2, f.txtAD2, f.txt8b2))
    End Sub

    <Fact>
    Sub VoltsScreenClearResetsCountAndVolts()
        Dim f = Shown(ADC_Calc.My.MyProject.Forms.frmADC_V)
        f.txtAD2.Text = "200"
        f.btnCalc2.PerformClick()
        f.btnClr2.PerformClick()
        ' btnCalc2 left focus on the Clear button, so Clear's select of the ADC box raises Enter
        ' and Calculate rewrites the cleared "0"s as " 0".
        Assert.Equal({"0", " 0", " 0", " 0"}, Results(f.txtAD2, f.txt8b2, f.txt10b2, f.txt12b2))
    End Sub

    <Fact>
    Sub CalcAdcReturnsWithEntriesKeptAndClosingVoltsEnds()
        Shown(V_ADC).txtAD1.Text = "2.5"
        V_ADC.btnVolts.PerformClick()
        Dim f = ADC_Calc.My.MyProject.Forms.frmADC_V
        f.txtAD2.Text = "200"
        f.btnADC.PerformClick()
        Assert.True(V_ADC.Visible And Not f.Visible)
        ' btnADC only hid this screen, so showing it again shows the same instance with its count
        ' kept.
        V_ADC.btnVolts.PerformClick()
        Assert.Equal({"2.5", "200"}, Results(V_ADC.txtAD1, f.txtAD2))
        f.Close()
        ' Closing this screen closes the hidden main form in its FormClosed handler, and a closed
        ' shown form is disposed.
        Assert.True(V_ADC.IsDisposed)
    End Sub
End Class
