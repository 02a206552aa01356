Imports BetBanky
Imports BetBanky.Trading_managerDataSetTableAdapters

Public Class TableAdapterTests

    <Fact>
    Public Sub DepositWrittenByUpdateComesBackAndCountsInTheBankSums()
        ' The returned path is not needed. The call still points the adapters at a new database
        ' file.
        TestDatabase.Create()
        Dim data As New Trading_managerDataSet()
        Dim deposits As New depositsTableAdapter()
        Dim sums As New parameters_sumsTableAdapter()
        Dim deposit As DataRow = data.deposits.NewRow()
        deposit("bankid") = 1
        deposit("depdate") = New Date(2026, 3, 1)
        deposit("damount") = 12.25D
        deposit("comments") = "first"
        data.deposits.Rows.Add(deposit)

        ' Update sends an INSERT for the added row, and the database assigns its id. Fill then
        ' reloads the table, so the single row checked below is the stored one.
        deposits.Update(data.deposits)
        deposits.Fill(data.deposits)
        sums.Fill(data.parameters_sums)

        Dim stored As Trading_managerDataSet.depositsRow = data.deposits.Rows.Cast(Of Trading_managerDataSet.depositsRow)().Single()
        Assert.Equal(1, stored.bankid)
        Assert.Equal(New Date(2026, 3, 1), stored.depdate)
        Assert.Equal(12.25D, stored.damount)
        Assert.Equal("first", stored.comments)
        Assert.Equal(12.25D, data.parameters_sums.FindByID(1).Sum_Of_damount)
        ' With one deposit and no withdrawals or bets, the overall profit is 12.25 − 0 + 0.
        Assert.Equal(12.25D, data.parameters_sums.FindByID(1).overall_profit)
    End Sub

    <Fact>
    Public Sub OverallProfitIsDepositsLessWithdrawalsPlusProfitLossAndZeroWithNone()
        Dim file As String = TestDatabase.Create()
        Dim data As New Trading_managerDataSet()
        Dim sums As New parameters_sumsTableAdapter()

        sums.Fill(data.parameters_sums)
        Dim empty As Trading_managerDataSet.parameters_sumsRow = data.parameters_sums.FindByID(1)
        ' And, not AndAlso, so all three checks run. The sums are null with no rows, yet
        ' overall_profit is 0, so the view counts a missing sum as zero.
        Assert.True(empty.IsSum_Of_damountNull() And empty.IsSum_Of_wamountNull() And empty.IsSum_Of_profitlossNull())
        Assert.Equal(0D, empty.overall_profit)

        ' One command runs all three INSERT statements.
        TestDatabase.Scalar(file, "INSERT INTO deposits (bankid, damount) VALUES (1, 100), (1, 50), (2, 1000);" &
                            "INSERT INTO withdrawals (bankid, wamount) VALUES (1, 30), (2, 7);" &
                            "INSERT INTO investments (bankid, profitloss) VALUES (1, 12.5), (1, -20), (2, 3)")
        sums.Fill(data.parameters_sums)

        ' Single fails unless exactly one sums row comes back, although rows exist for bank 2 as
        ' well.
        Dim bank As Trading_managerDataSet.parameters_sumsRow = data.parameters_sums.Rows.Cast(Of Trading_managerDataSet.parameters_sumsRow)().Single()
        Assert.Equal(150D, bank.Sum_Of_damount)
        Assert.Equal(30D, bank.Sum_Of_wamount)
        Assert.Equal(-7.5D, bank.Sum_Of_profitloss)
        ' 150 − 30 + (−7.5) = 112.5. Bank 2's amounts of 1000, 7 and 3 do not count for bank 1.
        Assert.Equal(112.5D, bank.overall_profit)
    End Sub

End Class
