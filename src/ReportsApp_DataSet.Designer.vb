Partial Public Class ReportsApp_DataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Отчет_КассоваяКнига_qryDataTable
        Inherits Global.System.Data.TypedTableBase(Of Отчет_КассоваяКнига_qryRow)
        
        Private columnidДокумент As Global.System.Data.DataColumn
        
        Private columnNдок As Global.System.Data.DataColumn
        
        Private columnДата As Global.System.Data.DataColumn
        
        Private columnЛист As Global.System.Data.DataColumn
        
        Private columnКорсчет As Global.System.Data.DataColumn
        
        Private columnШифрАУ As Global.System.Data.DataColumn
        
        Private columnНазначение As Global.System.Data.DataColumn
        
        Private columnОснование As Global.System.Data.DataColumn
        
        Private columnПриложение As Global.System.Data.DataColumn
        
        Private columnПриход As Global.System.Data.DataColumn
        
        Private columnРасход As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Отчет_КассоваяКнига_qryRowChanged As Отчет_КассоваяКнига_qryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Отчет_КассоваяКнига_qryRowDeleting As Отчет_КассоваяКнига_qryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Отчет_КассоваяКнига_qryRowDeleted As Отчет_КассоваяКнига_qryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddОтчет_КассоваяКнига_qryRow(ByVal row As Отчет_КассоваяКнига_qryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddОтчет_КассоваяКнига_qryRow(ByVal Nдок As Integer, ByVal Дата As Date, ByVal Лист As Short, ByVal Корсчет As Integer, ByVal ШифрАУ As Integer, ByVal Назначение As String, ByVal Основание As String, ByVal Приложение As String, ByVal Приход As Decimal, ByVal Расход As Decimal) As Отчет_КассоваяКнига_qryRow
            Dim rowОтчет_КассоваяКнига_qryRow As Отчет_КассоваяКнига_qryRow = CType(Me.NewRow,Отчет_КассоваяКнига_qryRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nдок, Дата, Лист, Корсчет, ШифрАУ, Назначение, Основание, Приложение, Приход, Расход}
            rowОтчет_КассоваяКнига_qryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowОтчет_КассоваяКнига_qryRow)
            Return rowОтчет_КассоваяКнига_qryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByidДокумент(ByVal idДокумент As Integer) As Отчет_КассоваяКнига_qryRow
            Return CType(Me.Rows.Find(New Object() {idДокумент}),Отчет_КассоваяКнига_qryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Отчет_КассоваяКнига_qryDataTable = CType(MyBase.Clone,Отчет_КассоваяКнига_qryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Отчет_КассоваяКнига_qryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidДокумент = MyBase.Columns("idДокумент")
            Me.columnNдок = MyBase.Columns("Nдок")
            Me.columnДата = MyBase.Columns("Дата")
            Me.columnЛист = MyBase.Columns("Лист")
            Me.columnКорсчет = MyBase.Columns("Корсчет")
            Me.columnШифрАУ = MyBase.Columns("ШифрАУ")
            Me.columnНазначение = MyBase.Columns("Назначение")
            Me.columnОснование = MyBase.Columns("Основание")
            Me.columnПриложение = MyBase.Columns("Приложение")
            Me.columnПриход = MyBase.Columns("Приход")
            Me.columnРасход = MyBase.Columns("Расход")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnidДокумент = New Global.System.Data.DataColumn("idДокумент", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidДокумент)
            Me.columnNдок = New Global.System.Data.DataColumn("Nдок", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNдок)
            Me.columnДата = New Global.System.Data.DataColumn("Дата", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnДата)
            Me.columnЛист = New Global.System.Data.DataColumn("Лист", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnЛист)
            Me.columnКорсчет = New Global.System.Data.DataColumn("Корсчет", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnКорсчет)
            Me.columnШифрАУ = New Global.System.Data.DataColumn("ШифрАУ", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnШифрАУ)
            Me.columnНазначение = New Global.System.Data.DataColumn("Назначение", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnНазначение)
            Me.columnОснование = New Global.System.Data.DataColumn("Основание", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnОснование)
            Me.columnПриложение = New Global.System.Data.DataColumn("Приложение", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnПриложение)
            Me.columnПриход = New Global.System.Data.DataColumn("Приход", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnПриход)
            Me.columnРасход = New Global.System.Data.DataColumn("Расход", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnРасход)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidДокумент}, true))
            Me.columnidДокумент.AutoIncrement = true
            Me.columnidДокумент.AutoIncrementSeed = -1
            Me.columnidДокумент.AutoIncrementStep = -1
            Me.columnidДокумент.AllowDBNull = false
            Me.columnidДокумент.Unique = true
            Me.columnНазначение.MaxLength = 50
            Me.columnОснование.MaxLength = 30
            Me.columnПриложение.MaxLength = 30
            Me.columnПриход.ReadOnly = true
            Me.columnРасход.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewОтчет_КассоваяКнига_qryRow() As Отчет_КассоваяКнига_qryRow
            Return CType(Me.NewRow,Отчет_КассоваяКнига_qryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Отчет_КассоваяКнига_qryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Отчет_КассоваяКнига_qryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Отчет_КассоваяКнига_qryRowChangedEvent) Is Nothing) Then
                RaiseEvent Отчет_КассоваяКнига_qryRowChanged(Me, New Отчет_КассоваяКнига_qryRowChangeEvent(CType(e.Row,Отчет_КассоваяКнига_qryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Отчет_КассоваяКнига_qryRowChangingEvent) Is Nothing) Then
                RaiseEvent Отчет_КассоваяКнига_qryRowChanging(Me, New Отчет_КассоваяКнига_qryRowChangeEvent(CType(e.Row,Отчет_КассоваяКнига_qryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Отчет_КассоваяКнига_qryRowDeletedEvent) Is Nothing) Then
                RaiseEvent Отчет_КассоваяКнига_qryRowDeleted(Me, New Отчет_КассоваяКнига_qryRowChangeEvent(CType(e.Row,Отчет_КассоваяКнига_qryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Отчет_КассоваяКнига_qryRowDeletingEvent) Is Nothing) Then
                RaiseEvent Отчет_КассоваяКнига_qryRowDeleting(Me, New Отчет_КассоваяКнига_qryRowChangeEvent(CType(e.Row,Отчет_КассоваяКнига_qryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveОтчет_КассоваяКнига_qryRow(ByVal row As Отчет_КассоваяКнига_qryRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ReportsApp_DataSet = New ReportsApp_DataSet()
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
            attribute2.FixedValue = "Отчет_КассоваяКнига_qryDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ФИРМЫ_списокDataTable
        Inherits Global.System.Data.TypedTableBase(Of ФИРМЫ_списокRow)
        
        Private columnОрганизация As Global.System.Data.DataColumn
        
        Private columnСтруктурноеПодразделение As Global.System.Data.DataColumn
        
        Private columnГод As Global.System.Data.DataColumn
        
        Private columnidФирма As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ФИРМЫ список"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ОрганизацияColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnОрганизация
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property СтруктурноеПодразделениеColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnСтруктурноеПодразделение
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ГодColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnГод
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idФирмаColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidФирма
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ФИРМЫ_списокRow
            Get
                Return CType(Me.Rows(index),ФИРМЫ_списокRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ФИРМЫ_списокRowChanging As ФИРМЫ_списокRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ФИРМЫ_списокRowChanged As ФИРМЫ_списокRowChangeEventHandler
        
    End Class
    
End Class
