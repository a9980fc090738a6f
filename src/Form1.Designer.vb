<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.lstBeverageChoice = New System.Windows.Forms.ListBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.radDietCoke = New System.Windows.Forms.RadioButton
        Me.radDietPepsi = New System.Windows.Forms.RadioButton
        Me.radPepsi = New System.Windows.Forms.RadioButton
        Me.radMtDew = New System.Windows.Forms.RadioButton
        Me.radCoke = New System.Windows.Forms.RadioButton
        Me.radIcedTea = New System.Windows.Forms.RadioButton
        Me.radCoffee = New System.Windows.Forms.RadioButton
        Me.radMilk = New System.Windows.Forms.RadioButton
        Me.radWater = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnDone = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.lblRadioChoice = New System.Windows.Forms.Label
        Me.lblListBoxChoice = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lstBeverageChoice
        '
        Me.lstBeverageChoice.FormattingEnabled = True
        Me.lstBeverageChoice.Items.AddRange(New Object() {"Water", "Milk", "Coffee", "Iced Tea", "Coke", "Pepsi", "Mt Dew", "Diet Pepsi", "Diet Coke"})
        Me.lstBeverageChoice.Location = New System.Drawing.Point(293, 36)
        Me.lstBeverageChoice.Name = "lstBeverageChoice"
        Me.lstBeverageChoice.Size = New System.Drawing.Size(120, 82)
        Me.lstBeverageChoice.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.radDietCoke)
        Me.GroupBox1.Controls.Add(Me.radDietPepsi)
        Me.GroupBox1.Controls.Add(Me.radPepsi)
        Me.GroupBox1.Controls.Add(Me.radMtDew)
        Me.GroupBox1.Controls.Add(Me.radCoke)
        Me.GroupBox1.Controls.Add(Me.radIcedTea)
        Me.GroupBox1.Controls.Add(Me.radCoffee)
        Me.GroupBox1.Controls.Add(Me.radMilk)
        Me.GroupBox1.Controls.Add(Me.radWater)
        Me.GroupBox1.Location = New System.Drawing.Point(45, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 171)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Beverages"
        '
        'radDietCoke
        '
        Me.radDietCoke.AutoSize = True
        Me.radDietCoke.Location = New System.Drawing.Point(65, 146)
        Me.radDietCoke.Name = "radDietCoke"
        Me.radDietCoke.Size = New System.Drawing.Size(72, 17)
        Me.radDietCoke.TabIndex = 8
        Me.radDietCoke.TabStop = True
        Me.radDietCoke.Text = "Diet Coke"
        Me.radDietCoke.UseVisualStyleBackColor = True
        '
        'radDietPepsi
        '
        Me.radDietPepsi.AutoSize = True
        Me.radDietPepsi.Location = New System.Drawing.Point(65, 123)
        Me.radDietPepsi.Name = "radDietPepsi"
        Me.radDietPepsi.Size = New System.Drawing.Size(73, 17)
        Me.radDietPepsi.TabIndex = 7
        Me.radDietPepsi.TabStop = True
        Me.radDietPepsi.Text = "Diet Pepsi"
        Me.radDietPepsi.UseVisualStyleBackColor = True
        '
        'radPepsi
        '
        Me.radPepsi.AutoSize = True
        Me.radPepsi.Location = New System.Drawing.Point(113, 39)
        Me.radPepsi.Name = "radPepsi"
        Me.radPepsi.Size = New System.Drawing.Size(51, 17)
        Me.radPepsi.TabIndex = 6
        Me.radPepsi.TabStop = True
        Me.radPepsi.Text = "Pepsi"
        Me.radPepsi.UseVisualStyleBackColor = True
        '
        'radMtDew
        '
        Me.radMtDew.AutoSize = True
        Me.radMtDew.Location = New System.Drawing.Point(113, 62)
        Me.radMtDew.Name = "radMtDew"
        Me.radMtDew.Size = New System.Drawing.Size(62, 17)
        Me.radMtDew.TabIndex = 5
        Me.radMtDew.TabStop = True
        Me.radMtDew.Text = "Mt Dew"
        Me.radMtDew.UseVisualStyleBackColor = True
        '
        'radCoke
        '
        Me.radCoke.AutoSize = True
        Me.radCoke.Location = New System.Drawing.Point(113, 16)
        Me.radCoke.Name = "radCoke"
        Me.radCoke.Size = New System.Drawing.Size(50, 17)
        Me.radCoke.TabIndex = 4
        Me.radCoke.TabStop = True
        Me.radCoke.Text = "Coke"
        Me.radCoke.UseVisualStyleBackColor = True
        '
        'radIcedTea
        '
        Me.radIcedTea.AutoSize = True
        Me.radIcedTea.Location = New System.Drawing.Point(3, 83)
        Me.radIcedTea.Name = "radIcedTea"
        Me.radIcedTea.Size = New System.Drawing.Size(68, 17)
        Me.radIcedTea.TabIndex = 3
        Me.radIcedTea.TabStop = True
        Me.radIcedTea.Text = "Iced Tea"
        Me.radIcedTea.UseVisualStyleBackColor = True
        '
        'radCoffee
        '
        Me.radCoffee.AutoSize = True
        Me.radCoffee.Location = New System.Drawing.Point(3, 62)
        Me.radCoffee.Name = "radCoffee"
        Me.radCoffee.Size = New System.Drawing.Size(56, 17)
        Me.radCoffee.TabIndex = 2
        Me.radCoffee.TabStop = True
        Me.radCoffee.Text = "Coffee"
        Me.radCoffee.UseVisualStyleBackColor = True
        '
        'radMilk
        '
        Me.radMilk.AutoSize = True
        Me.radMilk.Location = New System.Drawing.Point(3, 39)
        Me.radMilk.Name = "radMilk"
        Me.radMilk.Size = New System.Drawing.Size(44, 17)
        Me.radMilk.TabIndex = 1
        Me.radMilk.TabStop = True
        Me.radMilk.Text = "Milk"
        Me.radMilk.UseVisualStyleBackColor = True
        '
        'radWater
        '
        Me.radWater.AutoSize = True
        Me.radWater.Location = New System.Drawing.Point(3, 16)
        Me.radWater.Name = "radWater"
        Me.radWater.Size = New System.Drawing.Size(54, 17)
        Me.radWater.TabIndex = 0
        Me.radWater.TabStop = True
        Me.radWater.Text = "Water"
        Me.radWater.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Location = New System.Drawing.Point(290, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Beverages"
        '
        'btnDone
        '
        Me.btnDone.Location = New System.Drawing.Point(110, 248)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(75, 28)
        Me.btnDone.TabIndex = 3
        Me.btnDone.Text = "Done"
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(293, 248)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 28)
        Me.btnExit.TabIndex = 4
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'lblRadioChoice
        '
        Me.lblRadioChoice.AutoSize = True
        Me.lblRadioChoice.Location = New System.Drawing.Point(45, 210)
        Me.lblRadioChoice.Name = "lblRadioChoice"
        Me.lblRadioChoice.Size = New System.Drawing.Size(118, 13)
        Me.lblRadioChoice.TabIndex = 5
        Me.lblRadioChoice.Text = "Radio Box Choice Here"
        Me.lblRadioChoice.Visible = False
        '
        'lblListBoxChoice
        '
        Me.lblListBoxChoice.AutoSize = True
        Me.lblListBoxChoice.Location = New System.Drawing.Point(300, 210)
        Me.lblListBoxChoice.Name = "lblListBoxChoice"
        Me.lblListBoxChoice.Size = New System.Drawing.Size(106, 13)
        Me.lblListBoxChoice.TabIndex = 6
        Me.lblListBoxChoice.Text = "List Box Choice Here"
        Me.lblListBoxChoice.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(486, 301)
        Me.Controls.Add(Me.lblListBoxChoice)
        Me.Controls.Add(Me.lblRadioChoice)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lstBeverageChoice)
        Me.Name = "Form1"
        Me.Text = "Choice of Beverage"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lstBeverageChoice As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents radWater As System.Windows.Forms.RadioButton
    Friend WithEvents radCoke As System.Windows.Forms.RadioButton
    Friend WithEvents radIcedTea As System.Windows.Forms.RadioButton
    Friend WithEvents radCoffee As System.Windows.Forms.RadioButton
    Friend WithEvents radMilk As System.Windows.Forms.RadioButton
    Friend WithEvents radDietPepsi As System.Windows.Forms.RadioButton
    Friend WithEvents radPepsi As System.Windows.Forms.RadioButton
    Friend WithEvents radMtDew As System.Windows.Forms.RadioButton
    Friend WithEvents radDietCoke As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnDone As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents lblRadioChoice As System.Windows.Forms.Label
    Friend WithEvents lblListBoxChoice As System.Windows.Forms.Label

End Class
