''' <summary>
''' Checks the main window's first start and the registration form. Opening MyActivities should give
''' the welcome speech, six enabled tab pages and an enabled registration item. Registration with a
''' product key and registration number that do not match should show exactly one failure message
''' and leave ProductInfo.dat as it was.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub FirstRunReachesTheTrialState()
        Dim main As Evtelor.MyActivities = Nothing
        Dim said = Ui.Output(Sub() main = Ui.Open(Of Evtelor.MyActivities)())
        Assert.Contains("speaks: Welcome to Digital School", said)
        Assert.True(main.TabControl1.Enabled)
        Assert.Equal(6, main.TabControl1.TabPages.Count)
        Assert.True(main.RegistrationToolStripMenuItem.Enabled)
        main.Close()
    End Sub

    <Fact>
    Public Sub RegistrationRefusesAWrongNumber()
        Dim productInfo = Path.Combine(Ui.StartupPath, "ProductInfo.dat")
        Dim before = File.ReadAllText(productInfo)
        Dim reg = Ui.Open(Of Evtelor.Registration)()
        reg.Prdkey.Text = "ABCDE-12345"
        ' The BIOS number is taken from GenUserID itself, so only the key and registration number
        ' can make the check fail.
        reg.BiosNum.Text = Evtelor.MyFunctions.GenUserID().ToString()
        reg.RegNum.Text = "12345"
        Dim shown = Ui.Messages(Sub() Ui.Raise(reg, "RegBTN_Click"))
        Assert.Single(shown)
        Assert.StartsWith("Failed to register the product", shown(0))
        Assert.Equal(before, File.ReadAllText(productInfo))
        reg.Close()
    End Sub
End Class
