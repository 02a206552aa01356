' Collects a deposit amount, date and comments, and limits the amount box to digits with at most
' one comma. On save it adds a row to Main's Deposits table, then savedeposits persists through
' Main, refills the deposit and sum tables, and keeps the prior balance before adding the amount
' to the available balance.
Imports System.Windows.Forms

Public Class Deposit
    ''' <summary>
    ''' 1 while DepAmount holds a comma, else 0.
    ''' </summary>
    Private commadep
    Public avdep As Decimal

    Private Sub Deposit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        commadep = 0

        DepDate.Text = Date.Today

    End Sub

    Private Sub DepAmount_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DepAmount.KeyPress

        ' The flag follows the amount: Delete, pasting or typing over a selection can take the comma away unseen here.
        commadep = If(DepAmount.Text.Contains(","), 1, 0)

        ' With no comma present, a comma is accepted and exits early. Other keys fall through to
        ' the digit check below, which decides them.
        If commadep = 0 Then

            If e.KeyChar = "," Then
                e.Handled = False
                commadep = 1
                Exit Sub
            Else
                e.Handled = True
            End If

        End If

        If commadep = 1 Then

            ' With a comma present, Backspace empties the whole field instead of one character, so
            ' "12,5" becomes "" and the flag resets.
            If e.KeyChar = Chr(Keys.Back) Then
                commadep = 0
                DepAmount.Text = ""
                Exit Sub
            Else
                e.Handled = True
            End If

        End If

        ' This check decides every key that reaches it: '0' to '9' (Keys.D0 to Keys.D9) and
        ' Backspace pass, and anything else, including a second comma, is dropped.
        If (e.KeyChar > ChrW(Keys.D0 - 1) And e.KeyChar < ChrW(Keys.D9 + 1)) Or e.KeyChar = Chr(Keys.Back) Then
            e.Handled = False

        Else
            e.Handled = True
        End If


    End Sub

    Private Sub SaveAndExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SaveAndExitToolStripMenuItem.Click
        Dim NewDeporow As DataRow = Main.Trading_managerDataSet.Tables("Deposits").NewRow


        ' Only an empty box or exactly "0" is refused, and the form stays open; "00" passes.
        If DepAmount.Text = "" Or DepAmount.Text = "0" Then
            MessageBox.Show("Your deposit is Null or zero." + "Please insert a new value.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            Try


                NewDeporow("bankid") = 1
                NewDeporow("depdate") = DepDate.Text
                NewDeporow("damount") = DepAmount.Text
                NewDeporow("comments") = Comments.Text
                Main.Trading_managerDataSet.Tables("Deposits").Rows.Add(NewDeporow)
                savedeposits()
            Catch
                MessageBox.Show("Something went wrong. Please retry.", "Critical Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            Me.Close()
        End If
    End Sub
    Public Sub savedeposits()

        Main.backupparameters()
        Main.saveparameters()
        Main.updatefile()
        Main.DepositsTableAdapter.Fill(Main.Trading_managerDataSet.deposits)
        Main.Parameters_sumsTableAdapter.Fill(Main.Trading_managerDataSet.parameters_sums)
        Main.DepositGrid.Update()
        Main.BankGrid.Update()
        ' The old balance is copied before the amount is added, pairing avbankback with the "Undo
        ' deposit" label.
        Main.avbankback = Main.availbank
        Main.availbank = Main.availbank + CDec(DepAmount.Text)
        Main.undo.Text = "Undo deposit"
        Main.saveparams()
        Main.refreshform()

    End Sub
    Public Sub Deposit_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub
End Class
