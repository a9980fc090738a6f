''' <summary>
''' Reports the drink chosen in a group of radio buttons and in a list box when Done is clicked, and
''' closes the form on Exit. Each choice is written into its own label, which is then shown; the two
''' checks run independently of each other.
''' </summary>
Public Class Form1

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        'Display check radio box selected
        If radCoffee.Checked = True Then
            ' The buttons are tested in a fixed order, and the first checked one sets the text.
            lblRadioChoice.Text = "Radio Box Choice: Coffee"
        ElseIf radCoke.Checked = True Then
            lblRadioChoice.Text = "Radio Box Choice: Coke"
        ElseIf radDietCoke.Checked = True Then
            lblRadioChoice.Text = "Radio Box Choice: Diet Coke"
        ElseIf radDietPepsi.Checked = True Then
            lblRadioChoice.Text = "Radio Box Choice: Diet Pepsi"
        ElseIf radIcedTea.Checked = True Then
            lblRadioChoice.Text = "Radio Box Choice: Iced Tea"
        ElseIf radMilk.Checked = True Then
            lblRadioChoice.Text = "Radio Box Choice: Milk"
        ElseIf radMtDew.Checked = True Then
            lblRadioChoice.Text = "Radio Box Choice: Mt. Dew"
        ElseIf radPepsi.Checked = True Then
            lblRadioChoice.Text = "Radio Box Choice: Pepsi"
        ElseIf radWater.Checked = True Then
            lblRadioChoice.Text = "Radio Box Choice: Water"
        Else
            lblRadioChoice.Text = "Radio Box Choice: None Selected"
        End If
        ' Show makes the label visible even if it started out hidden.
        lblRadioChoice.Show()


        'Display list box selected
        If lstBeverageChoice.SelectedIndex = -1 Then
            ' SelectedIndex is -1 when nothing is selected; testing it first keeps ToString from
            ' being called on an empty SelectedItem.
            lblListBoxChoice.Text = "List Box Choice: None Selected"
        Else
            lblListBoxChoice.Text = "List Box Choice: " & lstBeverageChoice.SelectedItem.ToString
        End If
        lblListBoxChoice.Show()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        'Close the form
        Me.Close()
    End Sub
End Class
