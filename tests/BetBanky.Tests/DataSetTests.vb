Imports BetBanky

Public Class DataSetTests

    <Fact>
    Public Sub RelationsJoinTheBankToItsDepositsBetsAndWithdrawals()
        ' Everything happens in memory, with no database. The relations match each child's bankid
        ' to the parameters row's ID.
        Dim data As New Trading_managerDataSet()
        Dim bank As Trading_managerDataSet.parametersRow = data.parameters.NewparametersRow()
        bank.ID = 1
        data.parameters.AddparametersRow(bank)
        Dim first As DataRow = data.deposits.NewRow()
        first("bankid") = 1
        data.deposits.Rows.Add(first)
        Dim second As DataRow = data.deposits.NewRow()
        second("bankid") = 1
        data.deposits.Rows.Add(second)
        ' A deposit for bank 2, which has no parameters row. Adding it succeeds, so no foreign key
        ' is enforced for this relation, and the row's parent lookup gives Nothing.
        Dim other As DataRow = data.deposits.NewRow()
        other("bankid") = 2
        data.deposits.Rows.Add(other)
        ' Values go by column position. Nothing leaves the first column at its default, and 1
        ' fills the second, which the assertions below show is the bank key.
        Dim bet As Trading_managerDataSet.investmentsRow = data.Tables("investments").Rows.Add(Nothing, 1)
        Dim withdrawal As Trading_managerDataSet.withdrawalsRow = data.Tables("withdrawals").Rows.Add(Nothing, 1)

        ' The bank's deposit rows come back in the order they were added, and the bank 2 row is
        ' not among them.
        Assert.Equal(New DataRow() {first, second}, bank.GetdepositsRows())
        Assert.Same(bank, CType(first, Trading_managerDataSet.depositsRow).parametersRow)
        Assert.Same(bank, CType(second, Trading_managerDataSet.depositsRow).parametersRow)
        Assert.Null(CType(other, Trading_managerDataSet.depositsRow).parametersRow)
        Assert.Equal(New Trading_managerDataSet.investmentsRow() {bet}, bank.GetinvestmentsRows())
        Assert.Same(bank, bet.parametersRow)
        Assert.Equal(New Trading_managerDataSet.withdrawalsRow() {withdrawal}, bank.GetwithdrawalsRows())
        Assert.Same(bank, withdrawal.parametersRow)
    End Sub

    <Fact>
    Public Sub TypedTableSchemaAddsTheDataSetSchemaOnce()
        Dim schemas As New Xml.Schema.XmlSchemaSet()

        ' The first call adds the whole dataset schema to the set. The second call, for another
        ' table, must find that schema by namespace and not add it again, so the count stays 1.
        Dim type As Xml.Schema.XmlSchemaComplexType = Trading_managerDataSet.depositsDataTable.GetTypedTableSchema(schemas)
        Trading_managerDataSet.parameters_sumsDataTable.GetTypedTableSchema(schemas)

        Assert.Equal(1, schemas.Count)
        Dim schema As Xml.Schema.XmlSchema = schemas.Schemas(New Trading_managerDataSet().Namespace).Cast(Of Xml.Schema.XmlSchema)().Single()
        Dim dataSetElement As Xml.Schema.XmlSchemaElement = schema.Items.OfType(Of Xml.Schema.XmlSchemaElement)().Single()
        Assert.Equal("Trading_managerDataSet", dataSetElement.Name)
        ' The type's last attribute carries the table class's name as its fixed value.
        Assert.Equal("depositsDataTable", type.Attributes.Cast(Of Xml.Schema.XmlSchemaAttribute)().Last().FixedValue)
    End Sub

End Class
