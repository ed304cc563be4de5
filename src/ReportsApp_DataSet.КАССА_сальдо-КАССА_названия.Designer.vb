Option Strict Off
Option Explicit On

Partial Public Class ReportsApp_DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class КАССА_сальдоDataTable
        Inherits Global.System.Data.TypedTableBase(Of КАССА_сальдоRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidСальдо = MyBase.Columns("idСальдо")
            Me.columnidКасса = MyBase.Columns("idКасса")
            Me.columnДень = MyBase.Columns("День")
            Me.columnЛист = MyBase.Columns("Лист")
            Me.columnКолПриходныхОрдеров = MyBase.Columns("КолПриходныхОрдеров")
            Me.columnКолРасходныхОрдеров = MyBase.Columns("КолРасходныхОрдеров")
            Me.columnвхПриход = MyBase.Columns("вхПриход")
            Me.columnвхРасход = MyBase.Columns("вхРасход")
            Me.column_Приход = MyBase.Columns("_Приход")
            Me.column_Расход = MyBase.Columns("_Расход")
            Me.columnисхПриход = MyBase.Columns("исхПриход")
            Me.columnисхРасход = MyBase.Columns("исхРасход")
            Me.columnСуммаЗарплата = MyBase.Columns("СуммаЗарплата")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnidСальдо = New Global.System.Data.DataColumn("idСальдо", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidСальдо)
            Me.columnidКасса = New Global.System.Data.DataColumn("idКасса", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidКасса)
            Me.columnДень = New Global.System.Data.DataColumn("День", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnДень)
            Me.columnЛист = New Global.System.Data.DataColumn("Лист", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnЛист)
            Me.columnКолПриходныхОрдеров = New Global.System.Data.DataColumn("КолПриходныхОрдеров", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnКолПриходныхОрдеров)
            Me.columnКолРасходныхОрдеров = New Global.System.Data.DataColumn("КолРасходныхОрдеров", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnКолРасходныхОрдеров)
            Me.columnвхПриход = New Global.System.Data.DataColumn("вхПриход", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnвхПриход)
            Me.columnвхРасход = New Global.System.Data.DataColumn("вхРасход", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnвхРасход)
            Me.column_Приход = New Global.System.Data.DataColumn("_Приход", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_Приход)
            Me.column_Расход = New Global.System.Data.DataColumn("_Расход", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_Расход)
            Me.columnисхПриход = New Global.System.Data.DataColumn("исхПриход", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnисхПриход)
            Me.columnисхРасход = New Global.System.Data.DataColumn("исхРасход", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnисхРасход)
            Me.columnСуммаЗарплата = New Global.System.Data.DataColumn("СуммаЗарплата", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnСуммаЗарплата)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidСальдо}, true))
            Me.columnidСальдо.AutoIncrement = true
            Me.columnidСальдо.AutoIncrementSeed = -1
            Me.columnidСальдо.AutoIncrementStep = -1
            Me.columnidСальдо.AllowDBNull = false
            Me.columnidСальдо.Unique = true
            Me.columnСуммаЗарплата.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewКАССА_сальдоRow() As КАССА_сальдоRow
            Return CType(Me.NewRow,КАССА_сальдоRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New КАССА_сальдоRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(КАССА_сальдоRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent КАССА_сальдоRowChanged(Me, New КАССА_сальдоRowChangeEvent(CType(e.Row,КАССА_сальдоRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent КАССА_сальдоRowChanging(Me, New КАССА_сальдоRowChangeEvent(CType(e.Row,КАССА_сальдоRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent КАССА_сальдоRowDeleted(Me, New КАССА_сальдоRowChangeEvent(CType(e.Row,КАССА_сальдоRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent КАССА_сальдоRowDeleting(Me, New КАССА_сальдоRowChangeEvent(CType(e.Row,КАССА_сальдоRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveКАССА_сальдоRow(ByVal row As КАССА_сальдоRow)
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
            attribute2.FixedValue = "КАССА_сальдоDataTable"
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
    Partial Public Class КАССА_названияDataTable
        Inherits Global.System.Data.TypedTableBase(Of КАССА_названияRow)
        
        Private columnidКасса As Global.System.Data.DataColumn
        
        Private columnВкл As Global.System.Data.DataColumn
        
        Private columnЛистов As Global.System.Data.DataColumn
        
        Private columnКорсчет As Global.System.Data.DataColumn
        
        Private columnКасса As Global.System.Data.DataColumn
        
        Private columnПериодУчета As Global.System.Data.DataColumn
        
        Private columnОрганизация As Global.System.Data.DataColumn
        
        Private columnПодразделение As Global.System.Data.DataColumn
        
        Private columnРуководитель As Global.System.Data.DataColumn
        
        Private columnБухгалтер As Global.System.Data.DataColumn
        
        Private columnГлавныйБухгалтер As Global.System.Data.DataColumn
        
        Private columnКассир As Global.System.Data.DataColumn
        
        Private columnДатаНачала As Global.System.Data.DataColumn
        
        Private columnДатаОкончания As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "КАССА названия"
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
        Public ReadOnly Property idКассаColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidКасса
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ВклColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnВкл
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ЛистовColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnЛистов
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property КорсчетColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnКорсчет
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property КассаColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnКасса
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ПериодУчетаColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnПериодУчета
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ОрганизацияColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnОрганизация
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ПодразделениеColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnПодразделение
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property РуководительColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnРуководитель
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property БухгалтерColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnБухгалтер
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ГлавныйБухгалтерColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnГлавныйБухгалтер
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property КассирColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnКассир
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ДатаНачалаColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnДатаНачала
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ДатаОкончанияColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnДатаОкончания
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As КАССА_названияRow
            Get
                Return CType(Me.Rows(index),КАССА_названияRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event КАССА_названияRowChanging As КАССА_названияRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event КАССА_названияRowChanged As КАССА_названияRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event КАССА_названияRowDeleting As КАССА_названияRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event КАССА_названияRowDeleted As КАССА_названияRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddКАССА_названияRow(ByVal row As КАССА_названияRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddКАССА_названияRow( _
                    ByVal Вкл As Boolean,  _
                    ByVal Листов As Integer,  _
                    ByVal Корсчет As String,  _
                    ByVal Касса As String,  _
                    ByVal ПериодУчета As String,  _
                    ByVal Организация As String,  _
                    ByVal Подразделение As String,  _
                    ByVal Руководитель As String,  _
                    ByVal Бухгалтер As String,  _
                    ByVal ГлавныйБухгалтер As String,  _
                    ByVal Кассир As String,  _
                    ByVal ДатаНачала As Date,  _
                    ByVal ДатаОкончания As Date) As КАССА_названияRow
            Dim rowКАССА_названияRow As КАССА_названияRow = CType(Me.NewRow,КАССА_названияRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Вкл, Листов, Корсчет, Касса, ПериодУчета, Организация, Подразделение, Руководитель, Бухгалтер, ГлавныйБухгалтер, Кассир, ДатаНачала, ДатаОкончания}
            rowКАССА_названияRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowКАССА_названияRow)
            Return rowКАССА_названияRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByidКасса(ByVal idКасса As Integer) As КАССА_названияRow
            Return CType(Me.Rows.Find(New Object() {idКасса}),КАССА_названияRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As КАССА_названияDataTable = CType(MyBase.Clone,КАССА_названияDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New КАССА_названияDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidКасса = MyBase.Columns("idКасса")
            Me.columnВкл = MyBase.Columns("Вкл")
            Me.columnЛистов = MyBase.Columns("Листов")
            Me.columnКорсчет = MyBase.Columns("Корсчет")
            Me.columnКасса = MyBase.Columns("Касса")
            Me.columnПериодУчета = MyBase.Columns("ПериодУчета")
            Me.columnОрганизация = MyBase.Columns("Организация")
            Me.columnПодразделение = MyBase.Columns("Подразделение")
            Me.columnРуководитель = MyBase.Columns("Руководитель")
            Me.columnБухгалтер = MyBase.Columns("Бухгалтер")
            Me.columnГлавныйБухгалтер = MyBase.Columns("ГлавныйБухгалтер")
            Me.columnКассир = MyBase.Columns("Кассир")
            Me.columnДатаНачала = MyBase.Columns("ДатаНачала")
            Me.columnДатаОкончания = MyBase.Columns("ДатаОкончания")
        End Sub
        
    End Class
    
End Class
