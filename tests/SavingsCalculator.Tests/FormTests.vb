' One class, so that the forms are never made on two threads at once (Mono's Windows Forms).
' No test closes a Form1: its FormClosing ends the process.
Public Class FormTests

    ''' <summary>
    ''' Shows the form and pumps pending window messages once, so its Load handler has run and its
    ''' controls hold their startup values before the test reads them.
    ''' </summary>
    Private Function ShowForm(objForm As Form) As Form
        objForm.Show()
        Application.DoEvents()
        Return objForm
    End Function

    ''' <summary>
    ''' Searches nested containers too and takes the first match; a name that is not found gives an
    ''' empty array, so indexing it throws instead of returning Nothing.
    ''' </summary>
    Private Function FindControl(objForm As Form, strName As String) As Control
        Return objForm.Controls.Find(strName, True)(0)
    End Function

    <Fact>
    Public Sub StartReadsResources()
        Dim objForm1 = ShowForm(New Form1())

        ' A fresh form, before any calculation, must show its caption, three visible ad pictures
        ' that have images, and a dash in every result label.
        Assert.Equal("Example Company Savings Calculator", objForm1.Text)
        For Each strName In {"picBottomAd", "picLeftAd", "picRightAd"}
            Dim picAd As PictureBox = FindControl(objForm1, strName)
            Assert.True(picAd.Visible, strName)
            Assert.NotNull(picAd.Image)
        Next
        For Each strName In {"lblSuggestedMonthlyContribution", "lblAnnualContributionTotal", "lblHowMuchMoneyYouWillInvest", "lblYourTotalProfitFromInterest"}
            Assert.Equal("-", FindControl(objForm1, strName).Text)
        Next
        objForm1.Dispose()
    End Sub

    ''' <summary>
    ''' Worked row one: a goal of 10000 from 0 over 1 year at 6% gives $810.66 a month, 12 times
    ''' that is $9,727.92, and the profit is 10000 minus 9727.92, or $272.08. In row two, 313.15
    ''' times 12 is 3757.80, times 2.5 years is 9394.50, leaving $605.50.
    ''' </summary>
    <Theory>
    <InlineData("6", "1", "$810.66", "$9,727.92", "$9,727.92", "$272.08")>
    <InlineData("5.125", "2.5", "$313.15", "$3,757.80", "$9,394.50", "$605.50")>
    Public Sub CalculateShowsFigures(strRate As String, strYears As String, strMonthly As String, strAnnual As String, strInvested As String, strProfit As String)
        Dim objForm1 = ShowForm(New Form1())
        FindControl(objForm1, "txtSavingsGoal").Text = "10000"
        FindControl(objForm1, "txtStartingBalance").Text = "0"
        FindControl(objForm1, "txtAnnualInterestRate").Text = strRate
        FindControl(objForm1, "txtTimeToGrow").Text = strYears

        ' PerformClick runs the Click handler in the same way a user click would, so the labels
        ' are filled before the asserts below.
        CType(FindControl(objForm1, "btnCalculate"), Button).PerformClick()

        Assert.Equal(strMonthly, FindControl(objForm1, "lblSuggestedMonthlyContribution").Text)
        Assert.Equal(strAnnual, FindControl(objForm1, "lblAnnualContributionTotal").Text)
        Assert.Equal(strInvested, FindControl(objForm1, "lblHowMuchMoneyYouWillInvest").Text)
        Assert.Equal(strProfit, FindControl(objForm1, "lblYourTotalProfitFromInterest").Text)
        objForm1.Dispose()
    End Sub

    <Fact>
    Public Sub SettingsAreKeptBetweenStarts()
        Dim strNames() As String = {"txtSavingsGoal", "txtStartingBalance", "txtAnnualInterestRate", "txtTimeToGrow"}
        Dim strValues() As String = {"12000", "500", "4.5", "3"}
        Dim objForm1 = New Form1()
        ' The settings file is deleted after construction but before Show, so the Load handler
        ' finds no saved values and every box starts empty.
        File.Delete(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "/Savings Calculator/Settings.txt")
        ShowForm(objForm1)
        For i = 0 To 3
            Assert.Equal("", FindControl(objForm1, strNames(i)).Text)
            FindControl(objForm1, strNames(i)).Text = strValues(i)
        Next
        ' The second form reads these values back, so this click must leave the four box values
        ' stored in the settings file.
        CType(FindControl(objForm1, "btnCalculate"), Button).PerformClick()
        objForm1.Dispose()

        objForm1 = ShowForm(New Form1())
        For i = 0 To 3
            Assert.Equal(strValues(i), FindControl(objForm1, strNames(i)).Text)
        Next
        objForm1.Dispose()
    End Sub

    <Fact>
    Public Sub ExtractFileFromResourceCopiesBytes()
        ' The form's own compiled resources serve as a resource that is sure to be embedded.
        ' GetTempFileName creates an empty file, which must end up holding exactly the extracted
        ' bytes.
        Dim strResourceName = "Savings_Calculator.Form1.resources"
        Dim strFilename = Path.GetTempFileName()
        Dim objForm1 As New Form1()

        objForm1.ExtractFileFromResource(strResourceName, strFilename)

        ' The expected bytes come straight from the assembly's stream, so the file is compared
        ' byte for byte with the resource.
        Dim objExpected As New MemoryStream()
        GetType(Form1).Assembly.GetManifestResourceStream(strResourceName).CopyTo(objExpected)
        Assert.Equal(objExpected.ToArray(), File.ReadAllBytes(strFilename))
        objForm1.Dispose()
        File.Delete(strFilename)
    End Sub

    <Fact>
    Public Sub AboutShowsNames()
        ' The fields are set before the form is shown because its Load handler copies them into
        ' the labels only then.
        Dim objfrmAbout As New frmAbout()
        objfrmAbout.strCompanyName = "Example Company"
        objfrmAbout.strSoftwareName = "Example Calculator"
        ShowForm(objfrmAbout)

        Assert.Equal("Example Calculator", FindControl(objfrmAbout, "lblSoftwareName").Text)
        Assert.Equal("Example Company", FindControl(objfrmAbout, "lblCompanyName").Text)
        objfrmAbout.Dispose()
    End Sub

End Class
