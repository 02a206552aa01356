Option Strict Off
Option Explicit On

Partial Public Class Trading_managerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class parametersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event parametersRowDeleting As parametersRowChangeEventHandler
        
        Public Event parametersRowDeleted As parametersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddparametersRow(ByVal row As parametersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddparametersRow( _
                    ByVal winperc As Integer,  _
                    ByVal winpercback As Integer,  _
                    ByVal progredge As Integer,  _
                    ByVal progredgeback As Integer,  _
                    ByVal streakloses As Integer,  _
                    ByVal streaklosesback As Integer,  _
                    ByVal maxinvest As Decimal,  _
                    ByVal maxinvestback As Decimal,  _
                    ByVal part1 As Decimal,  _
                    ByVal part1back As Decimal,  _
                    ByVal part2 As Decimal,  _
                    ByVal part2back As Decimal,  _
                    ByVal numberprog As Integer,  _
                    ByVal bfirsttarget As Decimal,  _
                    ByVal bstartmaxinve As Decimal,  _
                    ByVal bsecondmaxinve As Decimal,  _
                    ByVal bthirdmaxinve As Decimal,  _
                    ByVal bstartwinrate As Integer) As parametersRow
            Dim rowparametersRow As parametersRow = CType(Me.NewRow,parametersRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, winperc, winpercback, progredge, progredgeback, streakloses, streaklosesback, maxinvest, maxinvestback, part1, part1back, part2, part2back, numberprog, bfirsttarget, bstartmaxinve, bsecondmaxinve, bthirdmaxinve, bstartwinrate}
            rowparametersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowparametersRow)
            Return rowparametersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As parametersRow
            Return CType(Me.Rows.Find(New Object() {ID}),parametersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As parametersDataTable = CType(MyBase.Clone,parametersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New parametersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnwinperc = MyBase.Columns("winperc")
            Me.columnwinpercback = MyBase.Columns("winpercback")
            Me.columnprogredge = MyBase.Columns("progredge")
            Me.columnprogredgeback = MyBase.Columns("progredgeback")
            Me.columnstreakloses = MyBase.Columns("streakloses")
            Me.columnstreaklosesback = MyBase.Columns("streaklosesback")
            Me.columnmaxinvest = MyBase.Columns("maxinvest")
            Me.columnmaxinvestback = MyBase.Columns("maxinvestback")
            Me.columnpart1 = MyBase.Columns("part1")
            Me.columnpart1back = MyBase.Columns("part1back")
            Me.columnpart2 = MyBase.Columns("part2")
            Me.columnpart2back = MyBase.Columns("part2back")
            Me.columnnumberprog = MyBase.Columns("numberprog")
            Me.columnbfirsttarget = MyBase.Columns("bfirsttarget")
            Me.columnbstartmaxinve = MyBase.Columns("bstartmaxinve")
            Me.columnbsecondmaxinve = MyBase.Columns("bsecondmaxinve")
            Me.columnbthirdmaxinve = MyBase.Columns("bthirdmaxinve")
            Me.columnbstartwinrate = MyBase.Columns("bstartwinrate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnwinperc = New Global.System.Data.DataColumn("winperc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwinperc)
            Me.columnwinpercback = New Global.System.Data.DataColumn("winpercback", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwinpercback)
            Me.columnprogredge = New Global.System.Data.DataColumn("progredge", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogredge)
            Me.columnprogredgeback = New Global.System.Data.DataColumn("progredgeback", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogredgeback)
            Me.columnstreakloses = New Global.System.Data.DataColumn("streakloses", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstreakloses)
            Me.columnstreaklosesback = New Global.System.Data.DataColumn("streaklosesback", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstreaklosesback)
            Me.columnmaxinvest = New Global.System.Data.DataColumn("maxinvest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmaxinvest)
            Me.columnmaxinvestback = New Global.System.Data.DataColumn("maxinvestback", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmaxinvestback)
            Me.columnpart1 = New Global.System.Data.DataColumn("part1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpart1)
            Me.columnpart1back = New Global.System.Data.DataColumn("part1back", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpart1back)
            Me.columnpart2 = New Global.System.Data.DataColumn("part2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpart2)
            Me.columnpart2back = New Global.System.Data.DataColumn("part2back", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpart2back)
            Me.columnnumberprog = New Global.System.Data.DataColumn("numberprog", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumberprog)
            Me.columnbfirsttarget = New Global.System.Data.DataColumn("bfirsttarget", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbfirsttarget)
            Me.columnbstartmaxinve = New Global.System.Data.DataColumn("bstartmaxinve", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbstartmaxinve)
            Me.columnbsecondmaxinve = New Global.System.Data.DataColumn("bsecondmaxinve", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsecondmaxinve)
            Me.columnbthirdmaxinve = New Global.System.Data.DataColumn("bthirdmaxinve", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbthirdmaxinve)
            Me.columnbstartwinrate = New Global.System.Data.DataColumn("bstartwinrate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbstartwinrate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewparametersRow() As parametersRow
            Return CType(Me.NewRow,parametersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New parametersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(parametersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.parametersRowChangedEvent) Is Nothing) Then
                RaiseEvent parametersRowChanged(Me, New parametersRowChangeEvent(CType(e.Row,parametersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.parametersRowChangingEvent) Is Nothing) Then
                RaiseEvent parametersRowChanging(Me, New parametersRowChangeEvent(CType(e.Row,parametersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.parametersRowDeletedEvent) Is Nothing) Then
                RaiseEvent parametersRowDeleted(Me, New parametersRowChangeEvent(CType(e.Row,parametersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.parametersRowDeletingEvent) Is Nothing) Then
                RaiseEvent parametersRowDeleting(Me, New parametersRowChangeEvent(CType(e.Row,parametersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveparametersRow(ByVal row As parametersRow)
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
            attribute2.FixedValue = "parametersDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class withdrawalsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnbankid As Global.System.Data.DataColumn
        
        Private columnwithdate As Global.System.Data.DataColumn
        
        Private columnwamount As Global.System.Data.DataColumn
        
        Private columncomments As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "withdrawals"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bankidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbankid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property withdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwithdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property wamountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwamount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property commentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As withdrawalsRow
            Get
                Return CType(Me.Rows(index),withdrawalsRow)
            End Get
        End Property
        
        Public Event withdrawalsRowChanging As withdrawalsRowChangeEventHandler
        
        Public Event withdrawalsRowChanged As withdrawalsRowChangeEventHandler
        
        Public Event withdrawalsRowDeleting As withdrawalsRowChangeEventHandler
        
        Public Event withdrawalsRowDeleted As withdrawalsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddwithdrawalsRow(ByVal row As withdrawalsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddwithdrawalsRow(ByVal parentparametersRowByparameterswithdrawals As parametersRow, ByVal withdate As Date, ByVal wamount As Decimal, ByVal comments As String) As withdrawalsRow
            Dim rowwithdrawalsRow As withdrawalsRow = CType(Me.NewRow,withdrawalsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, withdate, wamount, comments}
            If (Not (parentparametersRowByparameterswithdrawals) Is Nothing) Then
                columnValuesArray(1) = parentparametersRowByparameterswithdrawals(0)
            End If
            rowwithdrawalsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowwithdrawalsRow)
            Return rowwithdrawalsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid(ByVal id As Integer) As withdrawalsRow
            Return CType(Me.Rows.Find(New Object() {id}),withdrawalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As withdrawalsDataTable = CType(MyBase.Clone,withdrawalsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New withdrawalsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnbankid = MyBase.Columns("bankid")
            Me.columnwithdate = MyBase.Columns("withdate")
            Me.columnwamount = MyBase.Columns("wamount")
            Me.columncomments = MyBase.Columns("comments")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnbankid = New Global.System.Data.DataColumn("bankid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbankid)
            Me.columnwithdate = New Global.System.Data.DataColumn("withdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwithdate)
            Me.columnwamount = New Global.System.Data.DataColumn("wamount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwamount)
            Me.columncomments = New Global.System.Data.DataColumn("comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomments)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
            Me.columncomments.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewwithdrawalsRow() As withdrawalsRow
            Return CType(Me.NewRow,withdrawalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New withdrawalsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(withdrawalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.withdrawalsRowChangedEvent) Is Nothing) Then
                RaiseEvent withdrawalsRowChanged(Me, New withdrawalsRowChangeEvent(CType(e.Row,withdrawalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.withdrawalsRowChangingEvent) Is Nothing) Then
                RaiseEvent withdrawalsRowChanging(Me, New withdrawalsRowChangeEvent(CType(e.Row,withdrawalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.withdrawalsRowDeletedEvent) Is Nothing) Then
                RaiseEvent withdrawalsRowDeleted(Me, New withdrawalsRowChangeEvent(CType(e.Row,withdrawalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.withdrawalsRowDeletingEvent) Is Nothing) Then
                RaiseEvent withdrawalsRowDeleting(Me, New withdrawalsRowChangeEvent(CType(e.Row,withdrawalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovewithdrawalsRow(ByVal row As withdrawalsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
