Partial Public Class Trading_managerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class withdrawals_sumsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.withdrawals_sumsRowDeletingEvent) Is Nothing) Then
                RaiseEvent withdrawals_sumsRowDeleting(Me, New withdrawals_sumsRowChangeEvent(CType(e.Row,withdrawals_sumsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removewithdrawals_sumsRow(ByVal row As withdrawals_sumsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Trading_managerDataSet = New Trading_managerDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "withdrawals_sumsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class depositsRow
        Inherits Global.System.Data.DataRow
        
        Private tabledeposits As depositsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledeposits = CType(Me.Table,depositsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tabledeposits.idColumn),Integer)
            End Get
            Set
                Me(Me.tabledeposits.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bankid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledeposits.bankidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bankid' in table 'deposits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledeposits.bankidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property depdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledeposits.depdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'depdate' in table 'deposits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledeposits.depdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property damount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledeposits.damountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'damount' in table 'deposits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledeposits.damountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comments() As String
            Get
                Try 
                    Return CType(Me(Me.tabledeposits.commentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comments' in table 'deposits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledeposits.commentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property parametersRow() As parametersRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("parametersdeposits")),parametersRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("parametersdeposits"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbankidNull() As Boolean
            Return Me.IsNull(Me.tabledeposits.bankidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbankidNull()
            Me(Me.tabledeposits.bankidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdepdateNull() As Boolean
            Return Me.IsNull(Me.tabledeposits.depdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdepdateNull()
            Me(Me.tabledeposits.depdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdamountNull() As Boolean
            Return Me.IsNull(Me.tabledeposits.damountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdamountNull()
            Me(Me.tabledeposits.damountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscommentsNull() As Boolean
            Return Me.IsNull(Me.tabledeposits.commentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcommentsNull()
            Me(Me.tabledeposits.commentsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class investmentsRow
        Inherits Global.System.Data.DataRow
        
        Private tableinvestments As investmentsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableinvestments = CType(Me.Table,investmentsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableinvestments.idColumn),Integer)
            End Get
            Set
                Me(Me.tableinvestments.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bankid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableinvestments.bankidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bankid' in table 'investments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvestments.bankidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property investdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableinvestments.investdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'investdate' in table 'investments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvestments.investdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property odd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvestments.oddColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'odd' in table 'investments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvestments.oddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invest() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvestments.investColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invest' in table 'investments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvestments.investColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property result() As String
            Get
                Try 
                    Return CType(Me(Me.tableinvestments.resultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'result' in table 'investments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvestments.resultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property profitloss() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinvestments.profitlossColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'profitloss' in table 'investments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinvestments.profitlossColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property parametersRow() As parametersRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("parametersbets")),parametersRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("parametersbets"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbankidNull() As Boolean
            Return Me.IsNull(Me.tableinvestments.bankidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbankidNull()
            Me(Me.tableinvestments.bankidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvestdateNull() As Boolean
            Return Me.IsNull(Me.tableinvestments.investdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvestdateNull()
            Me(Me.tableinvestments.investdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoddNull() As Boolean
            Return Me.IsNull(Me.tableinvestments.oddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoddNull()
            Me(Me.tableinvestments.oddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvestNull() As Boolean
            Return Me.IsNull(Me.tableinvestments.investColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvestNull()
            Me(Me.tableinvestments.investColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsresultNull() As Boolean
            Return Me.IsNull(Me.tableinvestments.resultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetresultNull()
            Me(Me.tableinvestments.resultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprofitlossNull() As Boolean
            Return Me.IsNull(Me.tableinvestments.profitlossColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprofitlossNull()
            Me(Me.tableinvestments.profitlossColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class parametersRow
        Inherits Global.System.Data.DataRow
        
        Private tableparameters As parametersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableparameters = CType(Me.Table,parametersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableparameters.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableparameters.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property winperc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableparameters.winpercColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'winperc' in table 'parameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparameters.winpercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property winpercback() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableparameters.winpercbackColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'winpercback' in table 'parameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparameters.winpercbackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property progredge() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableparameters.progredgeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'progredge' in table 'parameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparameters.progredgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property progredgeback() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableparameters.progredgebackColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'progredgeback' in table 'parameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparameters.progredgebackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property streakloses() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableparameters.streaklosesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'streakloses' in table 'parameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparameters.streaklosesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property streaklosesback() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableparameters.streaklosesbackColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'streaklosesback' in table 'parameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparameters.streaklosesbackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property maxinvest() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableparameters.maxinvestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'maxinvest' in table 'parameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparameters.maxinvestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property maxinvestback() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableparameters.maxinvestbackColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'maxinvestback' in table 'parameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparameters.maxinvestbackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property part1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableparameters.part1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'part1' in table 'parameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparameters.part1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property part1back() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableparameters.part1backColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'part1back' in table 'parameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparameters.part1backColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property part2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableparameters.part2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'part2' in table 'parameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparameters.part2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property part2back() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableparameters.part2backColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'part2back' in table 'parameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparameters.part2backColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numberprog() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableparameters.numberprogColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numberprog' in table 'parameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparameters.numberprogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bfirsttarget() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableparameters.bfirsttargetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bfirsttarget' in table 'parameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparameters.bfirsttargetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bstartmaxinve() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableparameters.bstartmaxinveColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bstartmaxinve' in table 'parameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparameters.bstartmaxinveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bsecondmaxinve() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableparameters.bsecondmaxinveColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bsecondmaxinve' in table 'parameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparameters.bsecondmaxinveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bthirdmaxinve() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableparameters.bthirdmaxinveColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bthirdmaxinve' in table 'parameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparameters.bthirdmaxinveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bstartwinrate() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableparameters.bstartwinrateColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bstartwinrate' in table 'parameters' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparameters.bstartwinrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswinpercNull() As Boolean
            Return Me.IsNull(Me.tableparameters.winpercColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwinpercNull()
            Me(Me.tableparameters.winpercColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswinpercbackNull() As Boolean
            Return Me.IsNull(Me.tableparameters.winpercbackColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwinpercbackNull()
            Me(Me.tableparameters.winpercbackColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprogredgeNull() As Boolean
            Return Me.IsNull(Me.tableparameters.progredgeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprogredgeNull()
            Me(Me.tableparameters.progredgeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
