''' <summary>
''' Drives Form1 in-process through its buttons and checks the label text and visibility this
''' produces, and also checks which form the application starts with. The form tests show the form,
''' set its controls, click a button with PerformClick, then read the labels back. The Find helper
''' locates each control by name anywhere in the form's control tree.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Searches nested containers too and takes the first match, so a missing name throws on the
    ''' index and a control of another type fails the cast.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    <Theory>
    <InlineData("radWater", "Water")>
    <InlineData("radMilk", "Milk")>
    <InlineData("radCoffee", "Coffee")>
    <InlineData("radIcedTea", "Iced Tea")>
    <InlineData("radCoke", "Coke")>
    <InlineData("radPepsi", "Pepsi")>
    <InlineData("radMtDew", "Mt. Dew")>
    <InlineData("radDietPepsi", "Diet Pepsi")>
    <InlineData("radDietCoke", "Diet Coke")>
    Public Sub DoneReportsTheCheckedRadioAndTheSelectedItem(ByVal radio As String, ByVal shown As String)
        Using form As New Form1
            form.Show()
            Find(Of RadioButton)(form, radio).Checked = True
            ' Every row uses the same list item, so only the radio label's text changes between
            ' rows.
            Find(Of ListBox)(form, "lstBeverageChoice").SelectedItem = "Mt Dew"
            Assert.False(Find(Of Label)(form, "lblRadioChoice").Visible)
            Assert.False(Find(Of Label)(form, "lblListBoxChoice").Visible)

            Find(Of Button)(form, "btnDone").PerformClick()

            Assert.Equal("Radio Box Choice: " & shown, Find(Of Label)(form, "lblRadioChoice").Text)
            Assert.Equal("List Box Choice: Mt Dew", Find(Of Label)(form, "lblListBoxChoice").Text)
            Assert.True(Find(Of Label)(form, "lblRadioChoice").Visible)
            Assert.True(Find(Of Label)(form, "lblListBoxChoice").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub DoneWithNothingChosenSaysNoneSelected()
        Using form As New Form1
            form.Show()
            Find(Of Button)(form, "btnDone").PerformClick()

            Assert.Equal("Radio Box Choice: None Selected", Find(Of Label)(form, "lblRadioChoice").Text)
            Assert.Equal("List Box Choice: None Selected", Find(Of Label)(form, "lblListBoxChoice").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        ' No Using here, because closing a shown modeless form disposes it, which IsDisposed then
        ' confirms.
        Dim form As New Form1
        form.Show()
        Find(Of Button)(form, "btnExit").PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub TheProgramStartsWithForm1()
        Dim appType As Type = GetType(Form1).Assembly.GetType("WindowsApplication1.My.MyApplication")
        Dim app As Object = Activator.CreateInstance(appType)
        Dim hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' OnCreateMainForm is non-public, so reflection invokes it to set MainForm without running
        ' the application.
        appType.GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
        Assert.IsType(Of Form1)(appType.GetProperty("MainForm", hidden).GetValue(app))
    End Sub
End Class
