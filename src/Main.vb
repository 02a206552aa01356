''' <summary>
''' The main window: the deposits, the bank's sums and the available bank.
''' </summary>
Public Class Main
    ''' <summary>
    ''' The available bank shown in AvailBankLabel. It is kept in My.Settings rather than in the
    ''' database, and saveparams writes it. The tests show that saving a deposit raises it by the
    ''' amount and sets avbankback to the value it had before.
    ''' </summary>
    Public availbank As Decimal
    ''' <summary>
    ''' availbank before the last deposit, for the undo.
    ''' </summary>
    Public avbankback As Decimal

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each Fill opens its own connection, and the first connection to an empty database file
        ' runs the schema script, so these calls also create the tables on first start.
        ' parameters_sums is filled last and holds the sums that the database computes from the
        ' stored rows.
        Me.DepositsTableAdapter.Fill(Me.Trading_managerDataSet.deposits)
        Me.ParametersTableAdapter.Fill(Me.Trading_managerDataSet.parameters)
        Me.Parameters_sumsTableAdapter.Fill(Me.Trading_managerDataSet.parameters_sums)
        availbank = My.Settings.availbank
        avbankback = My.Settings.avbankback
        refreshform()

    End Sub

    Private Sub DepositToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DepositToolStripMenuItem.Click
        Deposit.Show()
    End Sub

    Private Sub HowToToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HowToToolStripMenuItem.Click
        helpform.Show()
    End Sub

    Private Sub undo_Click(sender As System.Object, e As System.EventArgs) Handles undo.Click

        ' The button text works as a one-step undo flag. After an undo it reads "Undo", and
        ' further clicks do nothing until a new deposit sets it back to "Undo deposit"; the tests
        ' check this.
        If undo.Text = "Undo deposit" Then
            Dim deposits As Trading_managerDataSet.depositsDataTable = Me.Trading_managerDataSet.deposits
            ' The last row is the newest one, because Fill orders deposits by id. Delete only
            ' marks the row, and updatefile sends the DELETE. The refills then bring back the rows
            ' and sums as the database now holds them.
            deposits.Rows(deposits.Rows.Count - 1).Delete()
            updatefile()
            availbank = avbankback
            saveparams()
            Me.DepositsTableAdapter.Fill(Me.Trading_managerDataSet.deposits)
            Me.Parameters_sumsTableAdapter.Fill(Me.Trading_managerDataSet.parameters_sums)
            refreshform()
            undo.Text = "Undo"
        End If

    End Sub

    ''' <summary>
    ''' Keeps a copy of the bank's strategy parameters in their back columns.
    ''' </summary>
    Public Sub backupparameters()

        ' The bank is the parameters row with ID 1, which the schema script creates. The copies
        ' are made only in memory, so saveparameters must run afterwards to store them.
        Dim bank As Trading_managerDataSet.parametersRow = Me.Trading_managerDataSet.parameters.FindByID(1)
        bank.winpercback = bank.winperc
        bank.progredgeback = bank.progredge
        bank.streaklosesback = bank.streakloses
        bank.maxinvestback = bank.maxinvest
        bank.part1back = bank.part1
        bank.part2back = bank.part2

    End Sub

    Public Sub saveparameters()
        Me.ParametersTableAdapter.Update(Me.Trading_managerDataSet.parameters)
    End Sub

    Public Sub updatefile()
        Me.DepositsTableAdapter.Update(Me.Trading_managerDataSet.deposits)
    End Sub

    Public Sub saveparams()
        My.Settings.availbank = availbank
        My.Settings.avbankback = avbankback
        My.Settings.Save()
    End Sub

    Public Sub refreshform()
        ' The Decimal is turned into text with the current culture, the same as
        ' Decimal.ToString().
        AvailBankLabel.Text = availbank
    End Sub
End Class
