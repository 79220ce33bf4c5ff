Option Strict Off
Option Explicit On

Partial Public Class SYTEVODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DannyeDataTable
        Inherits Global.System.Data.TypedTableBase(Of DannyeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddDannyeRow(ByVal row As DannyeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddDannyeRow( _
                    ByVal Nazva As String,  _
                    ByVal NDenEE As Integer,  _
                    ByVal KDenEE As Integer,  _
                    ByVal Site As String,  _
                    ByVal NDenW As Integer,  _
                    ByVal KDenW As Integer,  _
                    ByVal EE As Boolean,  _
                    ByVal W As Boolean,  _
                    ByVal LKBDG As Boolean,  _
                    ByVal dK As Boolean,  _
                    ByVal Kpp As String,  _
                    ByVal Inn As String,  _
                    ByVal Rsc As String,  _
                    ByVal Bank As String,  _
                    ByVal Bik As String,  _
                    ByVal KorSc As String,  _
                    ByVal LKRash As Boolean,  _
                    ByVal LKDolg As Boolean,  _
                    ByVal LKGranDolg As Decimal,  _
                    ByVal LKAdr As Boolean,  _
                    ByVal LKDolgFIO As Boolean,  _
                    ByVal AktPeriod As String,  _
                    ByVal Gaz As Boolean,  _
                    ByVal NDenG As Integer,  _
                    ByVal KDenG As Integer,  _
                    ByVal PoteriVM As Boolean) As DannyeRow
            Dim rowDannyeRow As DannyeRow = CType(Me.NewRow,DannyeRow)
            Dim columnValuesArray() As Object = New Object() {Nazva, NDenEE, KDenEE, Site, NDenW, KDenW, EE, W, LKBDG, dK, Kpp, Inn, Rsc, Bank, Bik, KorSc, LKRash, LKDolg, LKGranDolg, LKAdr, LKDolgFIO, AktPeriod, Gaz, NDenG, KDenG, PoteriVM}
            rowDannyeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDannyeRow)
            Return rowDannyeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DannyeDataTable = CType(MyBase.Clone,DannyeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DannyeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNazva = MyBase.Columns("Nazva")
            Me.columnNDenEE = MyBase.Columns("NDenEE")
            Me.columnKDenEE = MyBase.Columns("KDenEE")
            Me.columnSite = MyBase.Columns("Site")
            Me.columnNDenW = MyBase.Columns("NDenW")
            Me.columnKDenW = MyBase.Columns("KDenW")
            Me.columnEE = MyBase.Columns("EE")
            Me.columnW = MyBase.Columns("W")
            Me.columnLKBDG = MyBase.Columns("LKBDG")
            Me.columndK = MyBase.Columns("dK")
            Me.columnKpp = MyBase.Columns("Kpp")
            Me.columnInn = MyBase.Columns("Inn")
            Me.columnRsc = MyBase.Columns("Rsc")
            Me.columnBank = MyBase.Columns("Bank")
            Me.columnBik = MyBase.Columns("Bik")
            Me.columnKorSc = MyBase.Columns("KorSc")
            Me.columnLKRash = MyBase.Columns("LKRash")
            Me.columnLKDolg = MyBase.Columns("LKDolg")
            Me.columnLKGranDolg = MyBase.Columns("LKGranDolg")
            Me.columnLKAdr = MyBase.Columns("LKAdr")
            Me.columnLKDolgFIO = MyBase.Columns("LKDolgFIO")
            Me.columnAktPeriod = MyBase.Columns("AktPeriod")
            Me.columnGaz = MyBase.Columns("Gaz")
            Me.columnNDenG = MyBase.Columns("NDenG")
            Me.columnKDenG = MyBase.Columns("KDenG")
            Me.columnPoteriVM = MyBase.Columns("PoteriVM")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNazva = New Global.System.Data.DataColumn("Nazva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazva)
            Me.columnNDenEE = New Global.System.Data.DataColumn("NDenEE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNDenEE)
            Me.columnKDenEE = New Global.System.Data.DataColumn("KDenEE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDenEE)
            Me.columnSite = New Global.System.Data.DataColumn("Site", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSite)
            Me.columnNDenW = New Global.System.Data.DataColumn("NDenW", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNDenW)
            Me.columnKDenW = New Global.System.Data.DataColumn("KDenW", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDenW)
            Me.columnEE = New Global.System.Data.DataColumn("EE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEE)
            Me.columnW = New Global.System.Data.DataColumn("W", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW)
            Me.columnLKBDG = New Global.System.Data.DataColumn("LKBDG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLKBDG)
            Me.columndK = New Global.System.Data.DataColumn("dK", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndK)
            Me.columnKpp = New Global.System.Data.DataColumn("Kpp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKpp)
            Me.columnInn = New Global.System.Data.DataColumn("Inn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInn)
            Me.columnRsc = New Global.System.Data.DataColumn("Rsc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRsc)
            Me.columnBank = New Global.System.Data.DataColumn("Bank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBank)
            Me.columnBik = New Global.System.Data.DataColumn("Bik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBik)
            Me.columnKorSc = New Global.System.Data.DataColumn("KorSc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKorSc)
            Me.columnLKRash = New Global.System.Data.DataColumn("LKRash", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLKRash)
            Me.columnLKDolg = New Global.System.Data.DataColumn("LKDolg", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLKDolg)
            Me.columnLKGranDolg = New Global.System.Data.DataColumn("LKGranDolg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLKGranDolg)
            Me.columnLKAdr = New Global.System.Data.DataColumn("LKAdr", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLKAdr)
            Me.columnLKDolgFIO = New Global.System.Data.DataColumn("LKDolgFIO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLKDolgFIO)
            Me.columnAktPeriod = New Global.System.Data.DataColumn("AktPeriod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAktPeriod)
            Me.columnGaz = New Global.System.Data.DataColumn("Gaz", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGaz)
            Me.columnNDenG = New Global.System.Data.DataColumn("NDenG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNDenG)
            Me.columnKDenG = New Global.System.Data.DataColumn("KDenG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDenG)
            Me.columnPoteriVM = New Global.System.Data.DataColumn("PoteriVM", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoteriVM)
            Me.columnNazva.MaxLength = 2147483647
            Me.columnNDenEE.AllowDBNull = false
            Me.columnKDenEE.AllowDBNull = false
            Me.columnSite.MaxLength = 2147483647
            Me.columnNDenW.AllowDBNull = false
            Me.columnKDenW.AllowDBNull = false
            Me.columnEE.AllowDBNull = false
            Me.columnW.AllowDBNull = false
            Me.columnLKBDG.AllowDBNull = false
            Me.columndK.AllowDBNull = false
            Me.columnKpp.MaxLength = 50
            Me.columnInn.MaxLength = 50
            Me.columnRsc.MaxLength = 50
            Me.columnBank.MaxLength = 2147483647
            Me.columnBik.MaxLength = 50
            Me.columnKorSc.MaxLength = 50
            Me.columnLKRash.AllowDBNull = false
            Me.columnLKDolg.AllowDBNull = false
            Me.columnLKGranDolg.AllowDBNull = false
            Me.columnLKAdr.AllowDBNull = false
            Me.columnLKDolgFIO.AllowDBNull = false
            Me.columnAktPeriod.MaxLength = 10
            Me.columnGaz.AllowDBNull = false
            Me.columnNDenG.AllowDBNull = false
            Me.columnKDenG.AllowDBNull = false
            Me.columnPoteriVM.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewDannyeRow() As DannyeRow
            Return CType(Me.NewRow,DannyeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DannyeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DannyeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DannyeRowChanged(Me, New DannyeRowChangeEvent(CType(e.Row,DannyeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DannyeRowChanging(Me, New DannyeRowChangeEvent(CType(e.Row,DannyeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DannyeRowDeleted(Me, New DannyeRowChangeEvent(CType(e.Row,DannyeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DannyeRowDeleting(Me, New DannyeRowChangeEvent(CType(e.Row,DannyeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveDannyeRow(ByVal row As DannyeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As SYTEVODataSet = New SYTEVODataSet()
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
            attribute2.FixedValue = "DannyeDataTable"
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
    Partial Public Class ObjavyDataTable
        Inherits Global.System.Data.TypedTableBase(Of ObjavyRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnFile As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Objavy"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ObjavyRow
            Get
                Return CType(Me.Rows(index),ObjavyRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ObjavyRowChanging As ObjavyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ObjavyRowChanged As ObjavyRowChangeEventHandler
        
    End Class
    
End Class
