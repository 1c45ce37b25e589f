' Runs a savings calculator window that works out the monthly deposit needed to reach a goal, with
' optional clickable ad images around the main panel. On load it reads the title, company name, ad
' flags, ad links and ad images from a Resources.resx file. It then lays out the form for the
' chosen ad combination and refills the four input boxes from a settings file under the common
' application data folder. Calculating validates the inputs, saves them to that file and fills
' four result labels, and closing saves them again. SaveSettings and RestoreSettings share that
' file, which holds one input per line in a fixed order.
Imports System.IO
Imports System.Resources
Imports System.Windows
Imports Savings_Calculator.modFunctions
Imports System
Imports System.Reflection


Public Class Form1
    Private blnZalnezoMachine As Boolean

    ''' <summary>
    ''' Ad target links read from the resx on load and handed to Process.Start when the matching
    ''' picture box is clicked.
    ''' </summary>
    Private strGLOBAL_BottomAdLink As String
    Private strGLOBAL_LeftAdLink As String
    Private strGLOBAL_RightAdLink As String
    ''' <summary>
    ''' Company name from the resx, passed on to the About dialog.
    ''' </summary>
    Private strCompanyName As String

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Loads configuration, sizes the form around the enabled ads, clears the result labels and
    ''' restores the last inputs.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Set the Program Data folder location 
        strProgramDataFolder = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\Savings Calculator"

        'If the folders do not exist, create them
        If Directory.Exists(strProgramDataFolder) = False Then
            Directory.CreateDirectory(strProgramDataFolder)
        End If

        'Check if this is the developer's machine
        blnZalnezoMachine = Directory.Exists("C:\Users\devuser\Documents\Visual Studio 2017\Projects\SampleProject")

        Dim FormTitle As String
        ' These flags stay False unless the resx is read, so without the file every ad stays
        ' hidden and the image lookups below, which need resxDistributionFile, are skipped.
        Dim chkInsertBottomAd As Boolean
        Dim chkInsertLeftAd As Boolean
        Dim chkInsertRightAd As Boolean

        Dim resxDistributionFile As ResXResourceSet 'To handle the customer set variables that are packaged with this software

        'Read variables from Resources.resx file if it exists
        If File.Exists("Resources.resx") Then
            ' The relative path is resolved against the process's current directory.
            resxDistributionFile = New ResXResourceSet("Resources.resx")

            FormTitle = resxDistributionFile.GetString("txtName")
            strCompanyName = resxDistributionFile.GetString("txtCompanyName")
            ' GetObject returns Object and the assignment converts it to Boolean implicitly, so
            ' the resource must hold a value convertible to Boolean.
            chkInsertBottomAd = resxDistributionFile.GetObject("chkInsertBottomAd")

            strGLOBAL_BottomAdLink = resxDistributionFile.GetString("txtAdLink728x90")

            chkInsertLeftAd = resxDistributionFile.GetObject("chkInsertLeftAd")
            chkInsertRightAd = resxDistributionFile.GetObject("chkInsertRightAd")

            strGLOBAL_LeftAdLink = resxDistributionFile.GetString("txtAdLink160x600_LEFT")
            strGLOBAL_RightAdLink = resxDistributionFile.GetString("txtAdLink160x600_RIGHT")

            Me.Text() = FormTitle
        Else
            MsgBox("Required RESX file is missing. The software will close.", MsgBoxStyle.OkOnly, "Error")
            KillApp()

        End If

        If chkInsertBottomAd = True Then
            picBottomAd.Visible = True
            ' The True argument makes the resource name lookup case-insensitive.
            picBottomAd.Image = resxDistributionFile.GetObject("bottom_png", True)
        Else
            picBottomAd.Visible = False
        End If

        If chkInsertLeftAd = True Then
            picLeftAd.Visible = True
            picLeftAd.Image = resxDistributionFile.GetObject("left_png", True)
        Else
            picLeftAd.Visible = False
        End If

        If chkInsertRightAd = True Then
            picRightAd.Visible = True
            picRightAd.Image = resxDistributionFile.GetObject("right_png", True)
        Else
            picRightAd.Visible = False
        End If

        'Adjust the form size according to borders
        If chkInsertLeftAd = False And chkInsertRightAd = False And chkInsertBottomAd = False Then
            'Make the Main Panel bigger and end there

            pnlMain.Top = 30
            pnlMain.Left = 0
            ' With no ads the form is just the panel, so a 500 by 400 panel gives a 500 by 475
            ' form.
            Me.Width = pnlMain.Width
            Me.Height = pnlMain.Height + 75

        ElseIf chkInsertLeftAd = False And chkInsertRightAd = False And chkInsertBottomAd = True Then
            pnlMain.Left = 0
            picBottomAd.Left = 10
            ' Bottom ad only: the form is sized from the bottom ad, e.g. a 728 wide ad gives a 763
            ' wide form.
            Me.Width = picBottomAd.Width + 35

        ElseIf chkInsertLeftAd = True And chkInsertRightAd = False And chkInsertBottomAd = True Then
            ' Left and bottom ads: the form ends 15 pixels past where the hidden right ad starts.
            Me.Width = picRightAd.Left + 15

        ElseIf chkInsertLeftAd = True And chkInsertRightAd = False And chkInsertBottomAd = False Then
            pnlMain.Top = 50
            Me.Width = picRightAd.Left
            Me.Height = picLeftAd.Top + picLeftAd.Height + 50

        ElseIf chkInsertLeftAd = False And chkInsertRightAd = True And chkInsertBottomAd = False Then
            pnlMain.Top = 50
            pnlMain.Left = 0
            picRightAd.Left = pnlMain.Left + pnlMain.Width + 15
            ' Right ad only: it sits 15 pixels right of the panel, e.g. a 500 wide panel and a 160
            ' wide ad give a 700 wide form.
            Me.Width = pnlMain.Width + 15 + picRightAd.Width + 15 + 10
            ' The height comes from the left ad's geometry even though that ad is hidden here.
            Me.Height = picLeftAd.Top + picLeftAd.Height + 50

        ElseIf chkInsertLeftAd = False And chkInsertRightAd = True And chkInsertBottomAd = True Then
            pnlMain.Left = 10
            picRightAd.Left = pnlMain.Left + pnlMain.Width + 10
            picBottomAd.Left = 10

            Me.Width = picBottomAd.Width + 15 + picRightAd.Width + 15 + 15

        ElseIf chkInsertLeftAd = True And chkInsertRightAd = True And chkInsertBottomAd = False Then
            ' With both side ads and no bottom ad only the panel moves; all three ads together
            ' fall to the empty Else and keep the existing layout.
            pnlMain.Top = 50

        Else
        End If

        ' Dashes show that no result has been computed yet.
        lblAnnualContributionTotal.Text = "-"
        lblSuggestedMonthlyContribution.Text = "-"
        lblHowMuchMoneyYouWillInvest.Text = "-"
        lblYourTotalProfitFromInterest.Text = "-"

        RestoreSettings()

    End Sub

    Private Sub SaveSettings()
        ' Writes the four inputs one per line in the order RestoreSettings reads them back, so
        ' changing either order breaks the other.
        File.WriteAllLines(strProgramDataFolder & "\Settings.txt", {txtSavingsGoal.Text, txtStartingBalance.Text, txtAnnualInterestRate.Text, txtTimeToGrow.Text})
    End Sub

    Private Sub RestoreSettings()
        If File.Exists(strProgramDataFolder & "\Settings.txt") Then
            ' Expects at least four lines; a shorter file makes the indexing below throw.
            Dim strSettings() As String = File.ReadAllLines(strProgramDataFolder & "\Settings.txt")
            txtSavingsGoal.Text = strSettings(0)
            txtStartingBalance.Text = strSettings(1)
            txtAnnualInterestRate.Text = strSettings(2)
            txtTimeToGrow.Text = strSettings(3)
        End If
    End Sub

    Private Sub btnCalculate_Click(sender As Object, e As EventArgs) Handles btnCalculate.Click
        'Check if the fields are numeric
        If Not IsNumeric(txtSavingsGoal.Text) Then
            MsgBox("Please enter a valid number for Savings Goal", MsgBoxStyle.OkOnly, Me.Text)
            txtSavingsGoal.Focus()
            Exit Sub
        End If

        If Not IsNumeric(txtStartingBalance.Text) Then
            MsgBox("Please enter a valid number for Starting Balance", MsgBoxStyle.OkOnly, Me.Text)
            txtStartingBalance.Focus()
            Exit Sub
        End If

        If Not IsNumeric(txtTimeToGrow.Text) Then
            MsgBox("Please enter a valid number for Time to Grow", MsgBoxStyle.OkOnly, Me.Text)
            txtTimeToGrow.Focus()
            Exit Sub
        End If

        If Not IsNumeric(txtAnnualInterestRate.Text) Then
            MsgBox("Please enter a valid number for Annual Interest Rate", MsgBoxStyle.OkOnly, Me.Text)
            txtAnnualInterestRate.Focus()
            Exit Sub
        End If

        SaveSettings()

        Try

            Dim Initial_Balance As Decimal = txtStartingBalance.Text
            Dim Interest_Rate As Decimal = CDec(txtAnnualInterestRate.Text) / 100
            Dim Time_To_Grow As Decimal = CDec(txtTimeToGrow.Text) * 12 'no of months to grow
            Dim Savings_Goal As Decimal = txtSavingsGoal.Text
            ' Sinking-fund payment with monthly rate i and n months: i*(goal -
            ' start*(1+i)^n)/((1+i)^n - 1), with ^ computed in Double. For example a goal of
            ' 10000, start 0, 12% over 1 year gives i=0.01, n=12, (1.01)^12≈1.126825, so
            ' 100/0.126825≈788.49.
            Dim MonthlyDeposit As Decimal = (Interest_Rate / 12) * (Savings_Goal - (Initial_Balance * (1 + (Interest_Rate / 12)) ^ Time_To_Grow)) / (((1 + (Interest_Rate / 12)) ^ Time_To_Grow) - 1)
            ' Rounding first makes the derived totals use the cent value shown, e.g. annual
            ' 788.49*12 = 9461.88.
            MonthlyDeposit = Math.Round(MonthlyDeposit, 2)
            Dim Annual_Deposit As Decimal = MonthlyDeposit * 12
            Dim Amount_Invested As Decimal = (MonthlyDeposit * Time_To_Grow) + Initial_Balance
            ' Profit is the goal minus everything deposited, e.g. 10000 - 9461.88 = 538.12.
            Dim Profit_From_Interest As Decimal = Savings_Goal - ((MonthlyDeposit * Time_To_Grow) + Initial_Balance)

            lblSuggestedMonthlyContribution.Text = "$" & String.Format("{0:n}", MonthlyDeposit)
            lblAnnualContributionTotal.Text = "$" & String.Format("{0:n}", Annual_Deposit)
            lblHowMuchMoneyYouWillInvest.Text = "$" & String.Format("{0:n}", Amount_Invested)
            lblYourTotalProfitFromInterest.Text = "$" & String.Format("{0:n}", Profit_From_Interest)

            ' Removing ".00" turns whole amounts like $1,000.00 into $1,000 and leaves $788.49
            ' unchanged.
            lblSuggestedMonthlyContribution.Text = Replace(lblSuggestedMonthlyContribution.Text, ".00", "")
            lblAnnualContributionTotal.Text = Replace(lblAnnualContributionTotal.Text, ".00", "")
            lblHowMuchMoneyYouWillInvest.Text = Replace(lblHowMuchMoneyYouWillInvest.Text, ".00", "")
            lblYourTotalProfitFromInterest.Text = Replace(lblYourTotalProfitFromInterest.Text, ".00", "")

        Catch ex As Exception
            ' Catches conversion and arithmetic failures, such as a zero rate or zero years, which
            ' leave a zero denominator.
            MsgBox("An error has occured, please enter valid numbers.", MsgBoxStyle.Critical, Me.Text)

        End Try


    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Saves whatever text is in the boxes, validated or not, so RestoreSettings may reload
        ' non-numeric text next time.
        SaveSettings()

        'Terminate the program
        KillApp()

    End Sub

    Private Sub PicLeftAd_Click(sender As Object, e As EventArgs) Handles picLeftAd.Click
        ' The link string from the resx goes straight to Process.Start, which opens it with its
        ' associated handler.
        System.Diagnostics.Process.Start(strGLOBAL_LeftAdLink)

    End Sub

    Private Sub PicBottomAd_Click(sender As Object, e As EventArgs) Handles picBottomAd.Click
        System.Diagnostics.Process.Start(strGLOBAL_BottomAdLink)

    End Sub

    Private Sub PicRightAd_Click(sender As Object, e As EventArgs) Handles picRightAd.Click
        System.Diagnostics.Process.Start(strGLOBAL_RightAdLink)

    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        Dim objfrmAbout As New frmAbout()
        ' The dialog receives the company name and the title that was set from the resx.
        objfrmAbout.strCompanyName = strCompanyName
        objfrmAbout.strSoftwareName = Me.Text()

        objfrmAbout.ShowDialog()

    End Sub

    ''' <summary>
    ''' Copies an embedded manifest resource into a file, replacing any existing file through
    ''' FileMode.Create; a resourceName that matches nothing gives Nothing from
    ''' GetManifestResourceStream, and CopyTo then throws.
    ''' </summary>
    Sub ExtractFileFromResource(resourceName As String, strDestinationFilename As String)

        Using s As Stream = System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream(resourceName)
            Using fs As New FileStream(strDestinationFilename, FileMode.Create, FileAccess.Write)
                s.CopyTo(fs)
            End Using
        End Using

    End Sub

End Class
