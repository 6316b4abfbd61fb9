<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmADC_V
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtVref2 = New System.Windows.Forms.TextBox()
        Me.txtAD2 = New System.Windows.Forms.TextBox()
        Me.txt8b2 = New System.Windows.Forms.TextBox()
        Me.txt10b2 = New System.Windows.Forms.TextBox()
        Me.txt12b2 = New System.Windows.Forms.TextBox()
        Me.btnCalc2 = New System.Windows.Forms.Button()
        Me.btnClr2 = New System.Windows.Forms.Button()
        Me.btnADC = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Enter VREF+"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Enter ADC Value"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "8-Bit Volts"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "10-Bit Volts"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 153)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "12-Bit Volts"
        '
        'txtVref2
        '
        Me.txtVref2.Location = New System.Drawing.Point(173, 25)
        Me.txtVref2.Name = "txtVref2"
        Me.txtVref2.Size = New System.Drawing.Size(100, 20)
        Me.txtVref2.TabIndex = 0
        Me.txtVref2.Text = "5.00"
        Me.ToolTip1.SetToolTip(Me.txtVref2, "Enter VREF+ For ADC, Either Vdd or VREF+ Input")
        '
        'txtAD2
        '
        Me.txtAD2.Location = New System.Drawing.Point(173, 57)
        Me.txtAD2.Name = "txtAD2"
        Me.txtAD2.Size = New System.Drawing.Size(100, 20)
        Me.txtAD2.TabIndex = 1
        Me.txtAD2.Text = "0"
        Me.ToolTip1.SetToolTip(Me.txtAD2, "Enter ADC Value Read From ADC PORT")
        '
        'txt8b2
        '
        Me.txt8b2.Location = New System.Drawing.Point(173, 87)
        Me.txt8b2.Name = "txt8b2"
        Me.txt8b2.ReadOnly = True
        Me.txt8b2.Size = New System.Drawing.Size(100, 20)
        Me.txt8b2.TabIndex = 7
        Me.txt8b2.TabStop = False
        Me.txt8b2.Text = "0"
        '
        'txt10b2
        '
        Me.txt10b2.Location = New System.Drawing.Point(173, 118)
        Me.txt10b2.Name = "txt10b2"
        Me.txt10b2.ReadOnly = True
        Me.txt10b2.Size = New System.Drawing.Size(100, 20)
        Me.txt10b2.TabIndex = 8
        Me.txt10b2.TabStop = False
        Me.txt10b2.Text = "0"
        '
        'txt12b2
        '
        Me.txt12b2.Location = New System.Drawing.Point(173, 149)
        Me.txt12b2.Name = "txt12b2"
        Me.txt12b2.ReadOnly = True
        Me.txt12b2.Size = New System.Drawing.Size(100, 20)
        Me.txt12b2.TabIndex = 9
        Me.txt12b2.TabStop = False
        Me.txt12b2.Text = "0"
        '
        'btnCalc2
        '
        Me.btnCalc2.Location = New System.Drawing.Point(13, 180)
        Me.btnCalc2.Name = "btnCalc2"
        Me.btnCalc2.Size = New System.Drawing.Size(75, 23)
        Me.btnCalc2.TabIndex = 2
        Me.btnCalc2.Text = "&Calculate"
        Me.ToolTip1.SetToolTip(Me.btnCalc2, "Calculates Volts")
        Me.btnCalc2.UseVisualStyleBackColor = True
        '
        'btnClr2
        '
        Me.btnClr2.Location = New System.Drawing.Point(105, 180)
        Me.btnClr2.Name = "btnClr2"
        Me.btnClr2.Size = New System.Drawing.Size(75, 23)
        Me.btnClr2.TabIndex = 3
        Me.btnClr2.Text = "C&lear"
        Me.ToolTip1.SetToolTip(Me.btnClr2, "Clears Values to Enter New")
        Me.btnClr2.UseVisualStyleBackColor = True
        '
        'btnADC
        '
        Me.btnADC.Location = New System.Drawing.Point(197, 180)
        Me.btnADC.Name = "btnADC"
        Me.btnADC.Size = New System.Drawing.Size(75, 23)
        Me.btnADC.TabIndex = 4
        Me.btnADC.Text = "Calc &ADC"
        Me.ToolTip1.SetToolTip(Me.btnADC, "Displays Calculate ADC Screen")
        Me.btnADC.UseVisualStyleBackColor = True
        '
        'frmADC_V
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 217)
        Me.Controls.Add(Me.btnADC)
        Me.Controls.Add(Me.btnClr2)
        Me.Controls.Add(Me.btnCalc2)
        Me.Controls.Add(Me.txt12b2)
        Me.Controls.Add(Me.txt10b2)
        Me.Controls.Add(Me.txt8b2)
        Me.Controls.Add(Me.txtAD2)
        Me.Controls.Add(Me.txtVref2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.Name = "frmADC_V"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ADC Volts Calculator"
        Me.ToolTip1.SetToolTip(Me, "Converts ADC Values to Volts")
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents txtVref2 As TextBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents txtAD2 As TextBox
    Friend WithEvents txt8b2 As TextBox
    Friend WithEvents txt10b2 As TextBox
    Friend WithEvents txt12b2 As TextBox
    Friend WithEvents btnCalc2 As Button
    Friend WithEvents btnClr2 As Button
    Friend WithEvents btnADC As Button
End Class
