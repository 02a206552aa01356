Imports System.Windows.Forms
Imports BetBanky

''' <summary>
''' xUnit makes a new instance for each test, so each test gets its own database file, and Dispose
''' closes Main. Once the default form instance is closed and disposed, the next access through
''' My.Forms creates a new one, whose Load reads the new file.
''' </summary>
Public Class MainTests
    Implements IDisposable

    ''' <summary>
    ''' Create also points the program's connections at this file, and it must do so before Main is
    ''' shown.
    ''' </summary>
    Private ReadOnly file As String = TestDatabase.Create()
    Private ReadOnly culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    Public Sub New()
        ' The Deposit window takes a comma as the decimal mark.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("el-GR")
        ' Known parameter values, so the backup columns can be checked after a deposit.
        TestDatabase.Scalar(file, "UPDATE parameters SET winperc = 55, progredge = 3, streakloses = 4, maxinvest = 10.5, part1 = 1.5, part2 = 2.5 WHERE ID = 1")
        ' Show raises Load, which fills from this test's database. availbank comes from settings,
        ' which are not reset between tests, so the tests compare against values they read before
        ' acting.
        BetBanky.My.MyProject.Forms.Main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        BetBanky.My.MyProject.Forms.Main.Close()
        Threading.Thread.CurrentThread.CurrentCulture = culture
    End Sub

    ''' <summary>
    ''' Opens the Deposit window from the main window's menu, as a person does.
    ''' </summary>
    Private Function OpenDeposit() As Deposit
        BetBanky.My.MyProject.Forms.Main.DepositToolStripMenuItem.PerformClick()
        ' Single fails unless exactly one Deposit window is open, so each earlier window must
        ' already be closed.
        Return Application.OpenForms.OfType(Of Deposit)().Single()
    End Function

    Private Sub SaveDeposit(amount As String, comments As String)
        Dim window As Deposit = OpenDeposit()
        window.DepAmount.Text = amount
        window.Comments.Text = comments
        window.SaveAndExitToolStripMenuItem.PerformClick()
        Assert.True(window.IsDisposed)
    End Sub

    <Fact>
    Public Sub SaveAndExitStoresTheDepositAndRaisesTheAvailableBank()
        Dim main As Main = BetBanky.My.MyProject.Forms.Main
        Dim before As Decimal = main.availbank

        ' With el-GR, "25,5" is read as 25.5.
        SaveDeposit("25,5", "first")

        Assert.Equal(25.5D, CDec(TestDatabase.Scalar(file, "SELECT damount FROM deposits WHERE bankid = 1 AND comments = 'first'")))
        Dim shown As Trading_managerDataSet.depositsRow = main.Trading_managerDataSet.deposits.Rows.Cast(Of Trading_managerDataSet.depositsRow)().Single()
        Assert.Equal(25.5D, shown.damount)
        Assert.Equal(Date.Today, shown.depdate)
        Assert.Equal(25.5D, main.Trading_managerDataSet.parameters_sums.FindByID(1).Sum_Of_damount)
        Assert.Equal(before + 25.5D, main.availbank)
        Assert.Equal(before, main.avbankback)
        Assert.Equal(before + 25.5D, BetBanky.My.MySettings.Default.availbank)
        Assert.Equal((before + 25.5D).ToString(), main.AvailBankLabel.Text)
        Assert.Equal("Undo deposit", main.undo.Text)
        ' SQLite turns the numbers into text itself, so 10.5 keeps a dot whatever the thread's
        ' culture is.
        Assert.Equal("55 3 4 10.5 1.5 2.5", TestDatabase.Scalar(file, "SELECT winpercback || ' ' || progredgeback || ' ' || streaklosesback || ' ' || maxinvestback || ' ' || part1back || ' ' || part2back FROM parameters"))
    End Sub

    <Fact>
    Public Sub UndoDepositRemovesTheLastDepositAndRestoresTheAvailableBank()
        Dim main As Main = BetBanky.My.MyProject.Forms.Main
        SaveDeposit("10", "kept")
        ' Read between the two deposits, so the undo must return to the value after the first
        ' deposit, not to the starting value.
        Dim before As Decimal = main.availbank
        SaveDeposit("40", "undone")

        main.undo.PerformClick()

        Assert.Equal("kept", TestDatabase.Scalar(file, "SELECT group_concat(comments) FROM deposits"))
        Assert.Equal(1, main.Trading_managerDataSet.deposits.Rows.Count)
        Assert.Equal(10D, main.Trading_managerDataSet.parameters_sums.FindByID(1).Sum_Of_damount)
        Assert.Equal(before, main.availbank)
        Assert.Equal(before, BetBanky.My.MySettings.Default.availbank)
        Assert.Equal("Undo", main.undo.Text)

        ' The text now reads "Undo", so this click changes nothing, and the count stays 1.
        main.undo.PerformClick()
        Assert.Equal(1L, TestDatabase.Scalar(file, "SELECT COUNT(*) FROM deposits"))
    End Sub

    <Fact>
    Public Sub HowToOpensTheUsageText()
        BetBanky.My.MyProject.Forms.Main.HowToToolStripMenuItem.PerformClick()

        Dim window As helpform = Application.OpenForms.OfType(Of helpform)().Single()
        Assert.Contains("Choose Deposit in the menu", window.RichTextBox1.Text)
        Assert.Contains("Undo deposit", window.RichTextBox1.Text)
        window.Close()
    End Sub

    <Fact>
    Public Sub AmountTakesDigitsBackspaceAndOneCommaAndBackspaceAfterTheCommaClearsIt()
        Dim window As Deposit = OpenDeposit()
        ' OnKeyPress is Protected, so it is called through reflection. It raises the box's
        ' KeyPress handlers as a typed key would. Handled set to True means the key was rejected.
        Dim press = Function(key As Char) As Boolean
                        Dim args As New KeyPressEventArgs(key)
                        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(window.DepAmount, New Object() {args})
                        Return args.Handled
                    End Function

        Assert.False(press("7"c))
        Assert.False(press(ChrW(Keys.Back)))
        Assert.True(press("a"c))
        Assert.False(press(","c))
        ' Setting Text raises no KeyPress. The text is set directly to give the state that a press
        ' would have left before the next one.
        window.DepAmount.Text = "7,"
        Assert.True(press(","c))
        Assert.True(press("a"c))
        Assert.False(press("5"c))
        window.DepAmount.Text = "7,5"
        ' Backspace while the text holds a comma is let through, and the whole field is cleared.
        Assert.False(press(ChrW(Keys.Back)))
        Assert.Equal("", window.DepAmount.Text)
        Assert.False(press(","c))
        ' The comma taken away with the Delete key, which raises no KeyPress.
        window.DepAmount.Text = "75"
        ' The comma is accepted again because the text has none. The check reads the current text,
        ' not a flag from the earlier press at 324.
        Assert.False(press(","c))
        window.Close()
    End Sub

End Class
