<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GrpFuel = New System.Windows.Forms.GroupBox()
        Me.btnFuel = New System.Windows.Forms.Button()
        Me.TxtPrice = New System.Windows.Forms.TextBox()
        Me.TxtVol = New System.Windows.Forms.TextBox()
        Me.TxtReading0 = New System.Windows.Forms.TextBox()
        Me.txtReading1 = New System.Windows.Forms.TextBox()
        Me.LblPrice = New System.Windows.Forms.Label()
        Me.lblVol = New System.Windows.Forms.Label()
        Me.LblReading0 = New System.Windows.Forms.Label()
        Me.LblReading1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtCost = New System.Windows.Forms.TextBox()
        Me.txtConsLitSMile = New System.Windows.Forms.TextBox()
        Me.txtConsLitKm = New System.Windows.Forms.TextBox()
        Me.txtConsLitMile = New System.Windows.Forms.TextBox()
        Me.txtConsKmLit = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GrpBmr = New System.Windows.Forms.GroupBox()
        Me.txtWeight = New System.Windows.Forms.TextBox()
        Me.txtHeight = New System.Windows.Forms.TextBox()
        Me.txtAge = New System.Windows.Forms.TextBox()
        Me.RbtnMale = New System.Windows.Forms.RadioButton()
        Me.rbtnFemale = New System.Windows.Forms.RadioButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.rbtnExtra = New System.Windows.Forms.RadioButton()
        Me.rbtnVery = New System.Windows.Forms.RadioButton()
        Me.rbtnModerate = New System.Windows.Forms.RadioButton()
        Me.rbtnLight = New System.Windows.Forms.RadioButton()
        Me.rbtnSed = New System.Windows.Forms.RadioButton()
        Me.btnBMR = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.GrpFuel.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GrpBmr.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(9, 28)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(125, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Fuel consumption (km/lit)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(9, 53)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(169, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Fuel consumption (liter/metric mile)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(9, 101)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(151, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Fuel consumption (lit/swe mile)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(9, 124)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(63, 13)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Cost per km"
        '
        'GrpFuel
        '
        Me.GrpFuel.Controls.Add(Me.btnFuel)
        Me.GrpFuel.Controls.Add(Me.TxtPrice)
        Me.GrpFuel.Controls.Add(Me.TxtVol)
        Me.GrpFuel.Controls.Add(Me.TxtReading0)
        Me.GrpFuel.Controls.Add(Me.txtReading1)
        Me.GrpFuel.Controls.Add(Me.LblPrice)
        Me.GrpFuel.Controls.Add(Me.lblVol)
        Me.GrpFuel.Controls.Add(Me.LblReading0)
        Me.GrpFuel.Controls.Add(Me.LblReading1)
        Me.GrpFuel.ForeColor = System.Drawing.Color.Black
        Me.GrpFuel.Location = New System.Drawing.Point(3, 10)
        Me.GrpFuel.Name = "GrpFuel"
        Me.GrpFuel.Size = New System.Drawing.Size(354, 142)
        Me.GrpFuel.TabIndex = 11
        Me.GrpFuel.TabStop = False
        Me.GrpFuel.Text = "FUEL"
        '
        'btnFuel
        '
        Me.btnFuel.Location = New System.Drawing.Point(9, 113)
        Me.btnFuel.Name = "btnFuel"
        Me.btnFuel.Size = New System.Drawing.Size(141, 23)
        Me.btnFuel.TabIndex = 15
        Me.btnFuel.Text = "Calculate"
        Me.btnFuel.UseVisualStyleBackColor = True
        '
        'TxtPrice
        '
        Me.TxtPrice.Location = New System.Drawing.Point(223, 91)
        Me.TxtPrice.Name = "TxtPrice"
        Me.TxtPrice.Size = New System.Drawing.Size(131, 20)
        Me.TxtPrice.TabIndex = 16
        '
        'TxtVol
        '
        Me.TxtVol.Location = New System.Drawing.Point(223, 65)
        Me.TxtVol.Name = "TxtVol"
        Me.TxtVol.Size = New System.Drawing.Size(131, 20)
        Me.TxtVol.TabIndex = 12
        '
        'TxtReading0
        '
        Me.TxtReading0.Location = New System.Drawing.Point(223, 39)
        Me.TxtReading0.Name = "TxtReading0"
        Me.TxtReading0.Size = New System.Drawing.Size(131, 20)
        Me.TxtReading0.TabIndex = 11
        '
        'txtReading1
        '
        Me.txtReading1.Location = New System.Drawing.Point(223, 13)
        Me.txtReading1.Name = "txtReading1"
        Me.txtReading1.Size = New System.Drawing.Size(131, 20)
        Me.txtReading1.TabIndex = 10
        '
        'LblPrice
        '
        Me.LblPrice.AutoSize = True
        Me.LblPrice.Location = New System.Drawing.Point(6, 85)
        Me.LblPrice.Name = "LblPrice"
        Me.LblPrice.Size = New System.Drawing.Size(72, 13)
        Me.LblPrice.TabIndex = 9
        Me.LblPrice.Text = "Price per Liter"
        '
        'lblVol
        '
        Me.lblVol.AutoSize = True
        Me.lblVol.Location = New System.Drawing.Point(9, 62)
        Me.lblVol.Name = "lblVol"
        Me.lblVol.Size = New System.Drawing.Size(141, 13)
        Me.lblVol.TabIndex = 8
        Me.lblVol.Text = "Amount of fuel tanked (liters)"
        '
        'LblReading0
        '
        Me.LblReading0.AutoSize = True
        Me.LblReading0.Location = New System.Drawing.Point(6, 39)
        Me.LblReading0.Name = "LblReading0"
        Me.LblReading0.Size = New System.Drawing.Size(153, 13)
        Me.LblReading0.TabIndex = 7
        Me.LblReading0.Text = "Previous odometer reading(km)"
        '
        'LblReading1
        '
        Me.LblReading1.AutoSize = True
        Me.LblReading1.Location = New System.Drawing.Point(9, 16)
        Me.LblReading1.Name = "LblReading1"
        Me.LblReading1.Size = New System.Drawing.Size(149, 13)
        Me.LblReading1.TabIndex = 6
        Me.LblReading1.Text = "Current odometer reading (km)"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtCost)
        Me.GroupBox2.Controls.Add(Me.txtConsLitSMile)
        Me.GroupBox2.Controls.Add(Me.txtConsLitKm)
        Me.GroupBox2.Controls.Add(Me.txtConsLitMile)
        Me.GroupBox2.Controls.Add(Me.txtConsKmLit)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 166)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(354, 140)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Results"
        '
        'txtCost
        '
        Me.txtCost.Location = New System.Drawing.Point(223, 117)
        Me.txtCost.Name = "txtCost"
        Me.txtCost.ReadOnly = True
        Me.txtCost.Size = New System.Drawing.Size(131, 20)
        Me.txtCost.TabIndex = 21
        '
        'txtConsLitSMile
        '
        Me.txtConsLitSMile.Location = New System.Drawing.Point(223, 94)
        Me.txtConsLitSMile.Name = "txtConsLitSMile"
        Me.txtConsLitSMile.ReadOnly = True
        Me.txtConsLitSMile.Size = New System.Drawing.Size(131, 20)
        Me.txtConsLitSMile.TabIndex = 20
        '
        'txtConsLitKm
        '
        Me.txtConsLitKm.Location = New System.Drawing.Point(223, 71)
        Me.txtConsLitKm.Name = "txtConsLitKm"
        Me.txtConsLitKm.ReadOnly = True
        Me.txtConsLitKm.Size = New System.Drawing.Size(131, 20)
        Me.txtConsLitKm.TabIndex = 19
        '
        'txtConsLitMile
        '
        Me.txtConsLitMile.Location = New System.Drawing.Point(223, 46)
        Me.txtConsLitMile.Name = "txtConsLitMile"
        Me.txtConsLitMile.ReadOnly = True
        Me.txtConsLitMile.Size = New System.Drawing.Size(131, 20)
        Me.txtConsLitMile.TabIndex = 18
        '
        'txtConsKmLit
        '
        Me.txtConsKmLit.Location = New System.Drawing.Point(223, 21)
        Me.txtConsKmLit.Name = "txtConsKmLit"
        Me.txtConsKmLit.ReadOnly = True
        Me.txtConsKmLit.Size = New System.Drawing.Size(131, 20)
        Me.txtConsKmLit.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(9, 78)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(125, 13)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Fuel consumption (lit/km)"
        '
        'GrpBmr
        '
        Me.GrpBmr.Controls.Add(Me.txtWeight)
        Me.GrpBmr.Controls.Add(Me.txtHeight)
        Me.GrpBmr.Controls.Add(Me.txtAge)
        Me.GrpBmr.Controls.Add(Me.RbtnMale)
        Me.GrpBmr.Controls.Add(Me.rbtnFemale)
        Me.GrpBmr.Controls.Add(Me.Label12)
        Me.GrpBmr.Controls.Add(Me.Label2)
        Me.GrpBmr.Controls.Add(Me.Label1)
        Me.GrpBmr.Location = New System.Drawing.Point(3, 332)
        Me.GrpBmr.Name = "GrpBmr"
        Me.GrpBmr.Size = New System.Drawing.Size(178, 142)
        Me.GrpBmr.TabIndex = 13
        Me.GrpBmr.TabStop = False
        Me.GrpBmr.Text = "BMR"
        '
        'txtWeight
        '
        Me.txtWeight.Location = New System.Drawing.Point(102, 104)
        Me.txtWeight.Name = "txtWeight"
        Me.txtWeight.Size = New System.Drawing.Size(48, 20)
        Me.txtWeight.TabIndex = 17
        '
        'txtHeight
        '
        Me.txtHeight.Location = New System.Drawing.Point(102, 78)
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.Size = New System.Drawing.Size(48, 20)
        Me.txtHeight.TabIndex = 16
        '
        'txtAge
        '
        Me.txtAge.Location = New System.Drawing.Point(102, 53)
        Me.txtAge.Name = "txtAge"
        Me.txtAge.Size = New System.Drawing.Size(48, 20)
        Me.txtAge.TabIndex = 15
        '
        'RbtnMale
        '
        Me.RbtnMale.AutoSize = True
        Me.RbtnMale.Location = New System.Drawing.Point(102, 26)
        Me.RbtnMale.Name = "RbtnMale"
        Me.RbtnMale.Size = New System.Drawing.Size(48, 17)
        Me.RbtnMale.TabIndex = 4
        Me.RbtnMale.TabStop = True
        Me.RbtnMale.Text = "Male"
        Me.RbtnMale.UseVisualStyleBackColor = True
        '
        'rbtnFemale
        '
        Me.rbtnFemale.AutoSize = True
        Me.rbtnFemale.Location = New System.Drawing.Point(12, 26)
        Me.rbtnFemale.Name = "rbtnFemale"
        Me.rbtnFemale.Size = New System.Drawing.Size(59, 17)
        Me.rbtnFemale.TabIndex = 3
        Me.rbtnFemale.TabStop = True
        Me.rbtnFemale.Text = "Female"
        Me.rbtnFemale.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 106)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(59, 13)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Weight(kg)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Height(cm)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(26, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Age"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.rbtnExtra)
        Me.GroupBox4.Controls.Add(Me.rbtnVery)
        Me.GroupBox4.Controls.Add(Me.rbtnModerate)
        Me.GroupBox4.Controls.Add(Me.rbtnLight)
        Me.GroupBox4.Controls.Add(Me.rbtnSed)
        Me.GroupBox4.Location = New System.Drawing.Point(167, 332)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(190, 142)
        Me.GroupBox4.TabIndex = 14
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Activity level per week"
        '
        'rbtnExtra
        '
        Me.rbtnExtra.AutoSize = True
        Me.rbtnExtra.Location = New System.Drawing.Point(3, 125)
        Me.rbtnExtra.Name = "rbtnExtra"
        Me.rbtnExtra.Size = New System.Drawing.Size(184, 17)
        Me.rbtnExtra.TabIndex = 4
        Me.rbtnExtra.TabStop = True
        Me.rbtnExtra.Text = "Extra active, hard exercises or job"
        Me.rbtnExtra.UseVisualStyleBackColor = True
        '
        'rbtnVery
        '
        Me.rbtnVery.AutoSize = True
        Me.rbtnVery.Location = New System.Drawing.Point(3, 102)
        Me.rbtnVery.Name = "rbtnVery"
        Me.rbtnVery.Size = New System.Drawing.Size(138, 17)
        Me.rbtnVery.TabIndex = 3
        Me.rbtnVery.TabStop = True
        Me.rbtnVery.Text = "Very active(6 to 7 times)"
        Me.rbtnVery.UseVisualStyleBackColor = True
        '
        'rbtnModerate
        '
        Me.rbtnModerate.AutoSize = True
        Me.rbtnModerate.Location = New System.Drawing.Point(3, 78)
        Me.rbtnModerate.Name = "rbtnModerate"
        Me.rbtnModerate.Size = New System.Drawing.Size(169, 17)
        Me.rbtnModerate.TabIndex = 2
        Me.rbtnModerate.TabStop = True
        Me.rbtnModerate.Text = "Moderately active(3 to 5 times)"
        Me.rbtnModerate.UseVisualStyleBackColor = True
        '
        'rbtnLight
        '
        Me.rbtnLight.AutoSize = True
        Me.rbtnLight.Location = New System.Drawing.Point(3, 53)
        Me.rbtnLight.Name = "rbtnLight"
        Me.rbtnLight.Size = New System.Drawing.Size(147, 17)
        Me.rbtnLight.TabIndex = 1
        Me.rbtnLight.TabStop = True
        Me.rbtnLight.Text = "Lightly active(1 to 3 times)"
        Me.rbtnLight.UseVisualStyleBackColor = True
        '
        'rbtnSed
        '
        Me.rbtnSed.AutoSize = True
        Me.rbtnSed.Location = New System.Drawing.Point(3, 26)
        Me.rbtnSed.Name = "rbtnSed"
        Me.rbtnSed.Size = New System.Drawing.Size(166, 17)
        Me.rbtnSed.TabIndex = 0
        Me.rbtnSed.TabStop = True
        Me.rbtnSed.Text = "Sedentary(little or no exercise)"
        Me.rbtnSed.UseVisualStyleBackColor = True
        '
        'btnBMR
        '
        Me.btnBMR.Location = New System.Drawing.Point(15, 485)
        Me.btnBMR.Name = "btnBMR"
        Me.btnBMR.Size = New System.Drawing.Size(141, 23)
        Me.btnBMR.TabIndex = 16
        Me.btnBMR.Text = "Calculate"
        Me.btnBMR.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(550, 485)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(97, 23)
        Me.Button3.TabIndex = 17
        Me.Button3.Text = "Unselect"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(365, 495)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(45, 13)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "Label18"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Items.AddRange(New Object() {"Your BMR (calories/day)", "Calories to maintain your weight", "Calories to lose 0,5 kg peer week", "Calories to lose 1 kg per week", "Calories to gain 0,5 kg per week", "Calories to gain 1 kg per week", "", "Loosing more than 1000 calories per day is to be avoided"})
        Me.ListBox1.Location = New System.Drawing.Point(360, 337)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(287, 134)
        Me.ListBox1.TabIndex = 18
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(659, 520)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.btnBMR)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GrpBmr)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GrpFuel)
        Me.Name = "MainForm"
        Me.Text = "Calculator"
        Me.GrpFuel.ResumeLayout(False)
        Me.GrpFuel.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GrpBmr.ResumeLayout(False)
        Me.GrpBmr.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GrpFuel As System.Windows.Forms.GroupBox
    Friend WithEvents LblPrice As System.Windows.Forms.Label
    Friend WithEvents lblVol As System.Windows.Forms.Label
    Friend WithEvents LblReading0 As System.Windows.Forms.Label
    Friend WithEvents LblReading1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GrpBmr As System.Windows.Forms.GroupBox
    Friend WithEvents RbtnMale As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnFemale As System.Windows.Forms.RadioButton
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents rbtnModerate As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnLight As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnSed As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnVery As System.Windows.Forms.RadioButton
    Friend WithEvents TxtPrice As System.Windows.Forms.TextBox
    Friend WithEvents TxtVol As System.Windows.Forms.TextBox
    Friend WithEvents TxtReading0 As System.Windows.Forms.TextBox
    Friend WithEvents txtReading1 As System.Windows.Forms.TextBox
    Friend WithEvents txtWeight As System.Windows.Forms.TextBox
    Friend WithEvents txtHeight As System.Windows.Forms.TextBox
    Friend WithEvents txtAge As System.Windows.Forms.TextBox
    Friend WithEvents rbtnExtra As System.Windows.Forms.RadioButton
    Friend WithEvents btnFuel As System.Windows.Forms.Button
    Friend WithEvents btnBMR As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents txtCost As System.Windows.Forms.TextBox
    Friend WithEvents txtConsLitSMile As System.Windows.Forms.TextBox
    Friend WithEvents txtConsLitMile As System.Windows.Forms.TextBox
    Friend WithEvents txtConsKmLit As System.Windows.Forms.TextBox
    Friend WithEvents txtConsLitKm As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
