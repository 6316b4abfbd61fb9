<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmV_ADC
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmV_ADC))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtVref1 = New System.Windows.Forms.TextBox()
        Me.txtAD1 = New System.Windows.Forms.TextBox()
        Me.txt8b1 = New System.Windows.Forms.TextBox()
        Me.txt10b1 = New System.Windows.Forms.TextBox()
        Me.txt12b1 = New System.Windows.Forms.TextBox()
        Me.btnCalc1 = New System.Windows.Forms.Button()
        Me.btnClr1 = New System.Windows.Forms.Button()
        Me.btnVolts = New System.Windows.Forms.Button()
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
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Enter Volts"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "8-Bit ADC"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "10-Bit ADC"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 153)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "12-Bit ADC"
        '
        'txtVref1
        '
        Me.txtVref1.Location = New System.Drawing.Point(173, 25)
        Me.txtVref1.Name = "txtVref1"
        Me.txtVref1.Size = New System.Drawing.Size(100, 20)
        Me.txtVref1.TabIndex = 0
        Me.txtVref1.Text = "5.00"
        Me.ToolTip1.SetToolTip(Me.txtVref1, "Enter VREF+ For ADC, Either Vdd or VREF+ Input")
        '
        'txtAD1
        '
        Me.txtAD1.Location = New System.Drawing.Point(173, 57)
        Me.txtAD1.Name = "txtAD1"
        Me.txtAD1.Size = New System.Drawing.Size(100, 20)
        Me.txtAD1.TabIndex = 1
        Me.txtAD1.Text = "0"
        Me.ToolTip1.SetToolTip(Me.txtAD1, "Enter Volts on ADC PORT")
        '
        'txt8b1
        '
        Me.txt8b1.Location = New System.Drawing.Point(173, 87)
        Me.txt8b1.Name = "txt8b1"
        Me.txt8b1.ReadOnly = True
        Me.txt8b1.Size = New System.Drawing.Size(100, 20)
        Me.txt8b1.TabIndex = 7
        Me.txt8b1.TabStop = False
        Me.txt8b1.Text = "0"
        '
        'txt10b1
        '
        Me.txt10b1.Location = New System.Drawing.Point(173, 118)
        Me.txt10b1.Name = "txt10b1"
        Me.txt10b1.ReadOnly = True
        Me.txt10b1.Size = New System.Drawing.Size(100, 20)
        Me.txt10b1.TabIndex = 8
        Me.txt10b1.TabStop = False
        Me.txt10b1.Text = "0"
        '
        'txt12b1
        '
        Me.txt12b1.Location = New System.Drawing.Point(173, 149)
        Me.txt12b1.Name = "txt12b1"
        Me.txt12b1.ReadOnly = True
        Me.txt12b1.Size = New System.Drawing.Size(100, 20)
        Me.txt12b1.TabIndex = 9
        Me.txt12b1.TabStop = False
        Me.txt12b1.Text = "0"
        '
        'btnCalc1
        '
        Me.btnCalc1.Location = New System.Drawing.Point(13, 180)
        Me.btnCalc1.Name = "btnCalc1"
        Me.btnCalc1.Size = New System.Drawing.Size(75, 23)
        Me.btnCalc1.TabIndex = 2
        Me.btnCalc1.Text = "&Calculate"
        Me.ToolTip1.SetToolTip(Me.btnCalc1, "Calculates ADC Values")
        Me.btnCalc1.UseVisualStyleBackColor = True
        '
        'btnClr1
        '
        Me.btnClr1.Location = New System.Drawing.Point(105, 180)
        Me.btnClr1.Name = "btnClr1"
        Me.btnClr1.Size = New System.Drawing.Size(75, 23)
        Me.btnClr1.TabIndex = 3
        Me.btnClr1.Text = "C&lear"
        Me.ToolTip1.SetToolTip(Me.btnClr1, "Clears Values to Enter New")
        Me.btnClr1.UseVisualStyleBackColor = True
        '
        'btnVolts
        '
        Me.btnVolts.Location = New System.Drawing.Point(197, 180)
        Me.btnVolts.Name = "btnVolts"
        Me.btnVolts.Size = New System.Drawing.Size(75, 23)
        Me.btnVolts.TabIndex = 4
        Me.btnVolts.Text = "Calc &Volts"
        Me.ToolTip1.SetToolTip(Me.btnVolts, "Displays Calculate Volts Screen")
        Me.btnVolts.UseVisualStyleBackColor = True
        '
        'frmV_ADC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 217)
        Me.Controls.Add(Me.btnVolts)
        Me.Controls.Add(Me.btnClr1)
        Me.Controls.Add(Me.btnCalc1)
        Me.Controls.Add(Me.txt12b1)
        Me.Controls.Add(Me.txt10b1)
        Me.Controls.Add(Me.txt8b1)
        Me.Controls.Add(Me.txtAD1)
        Me.Controls.Add(Me.txtVref1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmV_ADC"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ADC Value Calculator"
        Me.ToolTip1.SetToolTip(Me, "Converts Volts to ADC Values")
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents txtVref1 As TextBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents txtAD1 As TextBox
    Friend WithEvents txt8b1 As TextBox
    Friend WithEvents txt10b1 As TextBox
    Friend WithEvents txt12b1 As TextBox
    Friend WithEvents btnCalc1 As Button
    Friend WithEvents btnClr1 As Button
    Friend WithEvents btnVolts As Button
End Class
