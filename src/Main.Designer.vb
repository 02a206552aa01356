<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Trading_managerDataSet = New BetBanky.Trading_managerDataSet()
        Me.DepositsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Parameters_sumsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DepositsTableAdapter = New BetBanky.Trading_managerDataSetTableAdapters.depositsTableAdapter()
        Me.ParametersTableAdapter = New BetBanky.Trading_managerDataSetTableAdapters.parametersTableAdapter()
        Me.Parameters_sumsTableAdapter = New BetBanky.Trading_managerDataSetTableAdapters.parameters_sumsTableAdapter()
        Me.DepositGrid = New System.Windows.Forms.DataGridView()
        Me.BankGrid = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.AvailBankLabel = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DepositToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HowToToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.undo = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.Trading_managerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DepositsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Parameters_sumsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DepositGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BankGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Trading_managerDataSet
        '
        Me.Trading_managerDataSet.DataSetName = "Trading_managerDataSet"
        '
        'DepositsBindingSource
        '
        Me.DepositsBindingSource.DataMember = "deposits"
        Me.DepositsBindingSource.DataSource = Me.Trading_managerDataSet
        '
        'Parameters_sumsBindingSource
        '
        Me.Parameters_sumsBindingSource.DataMember = "parameters sums"
        Me.Parameters_sumsBindingSource.DataSource = Me.Trading_managerDataSet
        '
        'DepositGrid
        '
        Me.DepositGrid.AllowUserToAddRows = False
        Me.DepositGrid.AllowUserToDeleteRows = False
        Me.DepositGrid.DataSource = Me.DepositsBindingSource
        Me.DepositGrid.Location = New System.Drawing.Point(12, 56)
        Me.DepositGrid.Name = "DepositGrid"
        Me.DepositGrid.ReadOnly = True
        Me.DepositGrid.Size = New System.Drawing.Size(560, 200)
        Me.DepositGrid.TabIndex = 0
        '
        'BankGrid
        '
        Me.BankGrid.AllowUserToAddRows = False
        Me.BankGrid.AllowUserToDeleteRows = False
        Me.BankGrid.DataSource = Me.Parameters_sumsBindingSource
        Me.BankGrid.Location = New System.Drawing.Point(12, 288)
        Me.BankGrid.Name = "BankGrid"
        Me.BankGrid.ReadOnly = True
        Me.BankGrid.Size = New System.Drawing.Size(560, 80)
        Me.BankGrid.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Deposits"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 268)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Bank"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 384)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Available bank"
        '
        'AvailBankLabel
        '
        Me.AvailBankLabel.AutoSize = True
        Me.AvailBankLabel.Location = New System.Drawing.Point(120, 384)
        Me.AvailBankLabel.Name = "AvailBankLabel"
        Me.AvailBankLabel.Size = New System.Drawing.Size(13, 13)
        Me.AvailBankLabel.TabIndex = 5
        Me.AvailBankLabel.Text = "0"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DepositToolStripMenuItem, Me.HowToToolStripMenuItem, Me.undo})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(584, 24)
        Me.MenuStrip1.TabIndex = 6
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DepositToolStripMenuItem
        '
        Me.DepositToolStripMenuItem.Name = "DepositToolStripMenuItem"
        Me.DepositToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.DepositToolStripMenuItem.Text = "Deposit"
        '
        'HowToToolStripMenuItem
        '
        Me.HowToToolStripMenuItem.Name = "HowToToolStripMenuItem"
        Me.HowToToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.HowToToolStripMenuItem.Text = "How To..."
        '
        'undo
        '
        Me.undo.Name = "undo"
        Me.undo.Size = New System.Drawing.Size(48, 20)
        Me.undo.Text = "Undo"
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 411)
        Me.Controls.Add(Me.AvailBankLabel)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BankGrid)
        Me.Controls.Add(Me.DepositGrid)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Main"
        Me.Text = "BetBanky"
        CType(Me.Trading_managerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepositsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Parameters_sumsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepositGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BankGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Trading_managerDataSet As BetBanky.Trading_managerDataSet
    Friend WithEvents DepositsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Parameters_sumsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DepositsTableAdapter As BetBanky.Trading_managerDataSetTableAdapters.depositsTableAdapter
    Friend WithEvents ParametersTableAdapter As BetBanky.Trading_managerDataSetTableAdapters.parametersTableAdapter
    Friend WithEvents Parameters_sumsTableAdapter As BetBanky.Trading_managerDataSetTableAdapters.parameters_sumsTableAdapter
    Friend WithEvents DepositGrid As System.Windows.Forms.DataGridView
    Friend WithEvents BankGrid As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents AvailBankLabel As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DepositToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HowToToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents undo As System.Windows.Forms.ToolStripMenuItem
End Class
