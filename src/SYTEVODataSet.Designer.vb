'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("SYTEVODataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class SYTEVODataSet
    Inherits Global.System.Data.DataSet
    
    Private tableDannye As DannyeDataTable
    
    Private tableObjavy As ObjavyDataTable
    
    Private tableTPeriod As TPeriodDataTable
    
    Private tableTypSm As TypSmDataTable
    
    Private tableBudP As BudPDataTable
    
    Private tableBudR As BudRDataTable
    
    Private tableInOutH As InOutHDataTable
    
    Private tableKvitEEDataFu As KvitEEDataFuDataTable
    
    Private tableMonitorBudUcFu As MonitorBudUcFuDataTable
    
    Private tableMonitorBudUcNFu As MonitorBudUcNFuDataTable
    
    Private tableMonitorPrihUcFu As MonitorPrihUcFuDataTable
    
    Private tableMonitorPrihUcNFu As MonitorPrihUcNFuDataTable
    
    Private tableStatRashFFu As StatRashFFuDataTable
    
    Private tableSumBudRashFu As SumBudRashFuDataTable
    
    Private tableSumStatRashFu As SumStatRashFuDataTable
    
    Private tableTariffEEFu As TariffEEFuDataTable
    
    Private tableTRashScFu As TRashScFuDataTable
    
    Private tableUcastkiHozEEFu As UcastkiHozEEFuDataTable
    
    Private tableUcetEEFu As UcetEEFuDataTable
    
    Private tableUcPoHoz As UcPoHozDataTable
    
    Private tableKvitEEFu As KvitEEFuDataTable
    
    Private tableKvitEEFu1 As KvitEEFu1DataTable
    
    Private tableKvitEEFu2 As KvitEEFu2DataTable
    
    Private tableUcetEE As UcetEEDataTable
    
    Private tableOrg As OrgDataTable
    
    Private tablePokNeVneseny As PokNeVnesenyDataTable
    
    Private tablePokNeVnesenyW As PokNeVnesenyWDataTable
    
    Private tableTypTarW As TypTarWDataTable
    
    Private tableTariffW As TariffWDataTable
    
    Private tableUcetWHoz As UcetWHozDataTable
    
    Private tableUcetW As UcetWDataTable
    
    Private tableTPrihEE As TPrihEEDataTable
    
    Private tableTPrihW As TPrihWDataTable
    
    Private tableUcetEEHoz As UcetEEHozDataTable
    
    Private tableDolgUcEE As DolgUcEEDataTable
    
    Private tableDolgiUcW As DolgiUcWDataTable
    
    Private tableUcastkiHozW As UcastkiHozWDataTable
    
    Private tableTypSm1 As TypSm1DataTable
    
    Private tableUcastkiHoz As UcastkiHozDataTable
    
    Private tableDolgUcStat As DolgUcStatDataTable
    
    Private tableDolgUcEE1 As DolgUcEE1DataTable
    
    Private tableDolgiUcW1 As DolgiUcW1DataTable
    
    Private tableUcastki As UcastkiDataTable
    
    Private tableMonitorBudUc As MonitorBudUcDataTable
    
    Private tableMonitorPrihUc As MonitorPrihUcDataTable
    
    Private tableDolgHozPrPer As DolgHozPrPerDataTable
    
    Private tableStatRash As StatRashDataTable
    
    Private tableDolgiUcEEPot As DolgiUcEEPotDataTable
    
    Private tableDolgUcDrPer As DolgUcDrPerDataTable
    
    Private tableHozjain As HozjainDataTable
    
    Private tableSumTarif As SumTarifDataTable
    
    Private tableHozjain1 As Hozjain1DataTable
    
    Private tableRSc As RScDataTable
    
    Private tableDannye1 As Dannye1DataTable
    
    Private tableOperEEUcNI As OperEEUcNIDataTable
    
    Private tableOperPotNI As OperPotNIDataTable
    
    Private tableGolos As GolosDataTable
    
    Private tableOtvetGolos As OtvetGolosDataTable
    
    Private tableOtvetFIO As OtvetFIODataTable
    
    Private tableVoprosGolos As VoprosGolosDataTable
    
    Private tableOtvetGolosCName As OtvetGolosCNameDataTable
    
    Private tableOperGUcNI As OperGUcNIDataTable
    
    Private tableUcastkiGaz As UcastkiGazDataTable
    
    Private tableUcetG As UcetGDataTable
    
    Private tableOperEEUcAllNI As OperEEUcAllNIDataTable
    
    Private tableDolgUcEEp As DolgUcEEpDataTable
    
    Private tableUcetEEKvit As UcetEEKvitDataTable
    
    Private tableIdGolNo As IdGolNoDataTable
    
    Private tableOtvetVoprosRep As OtvetVoprosRepDataTable
    
    Private tableVoprosGolosRep0 As VoprosGolosRep0DataTable
    
    Private tableHozjain2 As Hozjain2DataTable
    
    Private tableNeGolos As NeGolosDataTable
    
    Private tableLink As LinkDataTable
    
    Private tableQRTable As QRTableDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Dannye")) Is Nothing) Then
                MyBase.Tables.Add(New DannyeDataTable(ds.Tables("Dannye")))
            End If
            If (Not (ds.Tables("Objavy")) Is Nothing) Then
                MyBase.Tables.Add(New ObjavyDataTable(ds.Tables("Objavy")))
            End If
            If (Not (ds.Tables("TPeriod")) Is Nothing) Then
                MyBase.Tables.Add(New TPeriodDataTable(ds.Tables("TPeriod")))
            End If
            If (Not (ds.Tables("TypSm")) Is Nothing) Then
                MyBase.Tables.Add(New TypSmDataTable(ds.Tables("TypSm")))
            End If
            If (Not (ds.Tables("BudP")) Is Nothing) Then
                MyBase.Tables.Add(New BudPDataTable(ds.Tables("BudP")))
            End If
            If (Not (ds.Tables("BudR")) Is Nothing) Then
                MyBase.Tables.Add(New BudRDataTable(ds.Tables("BudR")))
            End If
            If (Not (ds.Tables("InOutH")) Is Nothing) Then
                MyBase.Tables.Add(New InOutHDataTable(ds.Tables("InOutH")))
            End If
            If (Not (ds.Tables("KvitEEDataFu")) Is Nothing) Then
                MyBase.Tables.Add(New KvitEEDataFuDataTable(ds.Tables("KvitEEDataFu")))
            End If
            If (Not (ds.Tables("MonitorBudUcFu")) Is Nothing) Then
                MyBase.Tables.Add(New MonitorBudUcFuDataTable(ds.Tables("MonitorBudUcFu")))
            End If
            If (Not (ds.Tables("MonitorBudUcNFu")) Is Nothing) Then
                MyBase.Tables.Add(New MonitorBudUcNFuDataTable(ds.Tables("MonitorBudUcNFu")))
            End If
            If (Not (ds.Tables("MonitorPrihUcFu")) Is Nothing) Then
                MyBase.Tables.Add(New MonitorPrihUcFuDataTable(ds.Tables("MonitorPrihUcFu")))
            End If
            If (Not (ds.Tables("MonitorPrihUcNFu")) Is Nothing) Then
                MyBase.Tables.Add(New MonitorPrihUcNFuDataTable(ds.Tables("MonitorPrihUcNFu")))
            End If
            If (Not (ds.Tables("StatRashFFu")) Is Nothing) Then
                MyBase.Tables.Add(New StatRashFFuDataTable(ds.Tables("StatRashFFu")))
            End If
            If (Not (ds.Tables("SumBudRashFu")) Is Nothing) Then
                MyBase.Tables.Add(New SumBudRashFuDataTable(ds.Tables("SumBudRashFu")))
            End If
            If (Not (ds.Tables("SumStatRashFu")) Is Nothing) Then
                MyBase.Tables.Add(New SumStatRashFuDataTable(ds.Tables("SumStatRashFu")))
            End If
            If (Not (ds.Tables("TariffEEFu")) Is Nothing) Then
                MyBase.Tables.Add(New TariffEEFuDataTable(ds.Tables("TariffEEFu")))
            End If
            If (Not (ds.Tables("TRashScFu")) Is Nothing) Then
                MyBase.Tables.Add(New TRashScFuDataTable(ds.Tables("TRashScFu")))
            End If
            If (Not (ds.Tables("UcastkiHozEEFu")) Is Nothing) Then
                MyBase.Tables.Add(New UcastkiHozEEFuDataTable(ds.Tables("UcastkiHozEEFu")))
            End If
            If (Not (ds.Tables("UcetEEFu")) Is Nothing) Then
                MyBase.Tables.Add(New UcetEEFuDataTable(ds.Tables("UcetEEFu")))
            End If
            If (Not (ds.Tables("UcPoHoz")) Is Nothing) Then
                MyBase.Tables.Add(New UcPoHozDataTable(ds.Tables("UcPoHoz")))
            End If
            If (Not (ds.Tables("KvitEEFu")) Is Nothing) Then
                MyBase.Tables.Add(New KvitEEFuDataTable(ds.Tables("KvitEEFu")))
            End If
            If (Not (ds.Tables("KvitEEFu1")) Is Nothing) Then
                MyBase.Tables.Add(New KvitEEFu1DataTable(ds.Tables("KvitEEFu1")))
            End If
            If (Not (ds.Tables("KvitEEFu2")) Is Nothing) Then
                MyBase.Tables.Add(New KvitEEFu2DataTable(ds.Tables("KvitEEFu2")))
            End If
            If (Not (ds.Tables("UcetEE")) Is Nothing) Then
                MyBase.Tables.Add(New UcetEEDataTable(ds.Tables("UcetEE")))
            End If
            If (Not (ds.Tables("Org")) Is Nothing) Then
                MyBase.Tables.Add(New OrgDataTable(ds.Tables("Org")))
            End If
            If (Not (ds.Tables("PokNeVneseny")) Is Nothing) Then
                MyBase.Tables.Add(New PokNeVnesenyDataTable(ds.Tables("PokNeVneseny")))
            End If
            If (Not (ds.Tables("PokNeVnesenyW")) Is Nothing) Then
                MyBase.Tables.Add(New PokNeVnesenyWDataTable(ds.Tables("PokNeVnesenyW")))
            End If
            If (Not (ds.Tables("TypTarW")) Is Nothing) Then
                MyBase.Tables.Add(New TypTarWDataTable(ds.Tables("TypTarW")))
            End If
            If (Not (ds.Tables("TariffW")) Is Nothing) Then
                MyBase.Tables.Add(New TariffWDataTable(ds.Tables("TariffW")))
            End If
            If (Not (ds.Tables("UcetWHoz")) Is Nothing) Then
                MyBase.Tables.Add(New UcetWHozDataTable(ds.Tables("UcetWHoz")))
            End If
            If (Not (ds.Tables("UcetW")) Is Nothing) Then
                MyBase.Tables.Add(New UcetWDataTable(ds.Tables("UcetW")))
            End If
            If (Not (ds.Tables("TPrihEE")) Is Nothing) Then
                MyBase.Tables.Add(New TPrihEEDataTable(ds.Tables("TPrihEE")))
            End If
            If (Not (ds.Tables("TPrihW")) Is Nothing) Then
                MyBase.Tables.Add(New TPrihWDataTable(ds.Tables("TPrihW")))
            End If
            If (Not (ds.Tables("UcetEEHoz")) Is Nothing) Then
                MyBase.Tables.Add(New UcetEEHozDataTable(ds.Tables("UcetEEHoz")))
            End If
            If (Not (ds.Tables("DolgUcEE")) Is Nothing) Then
                MyBase.Tables.Add(New DolgUcEEDataTable(ds.Tables("DolgUcEE")))
            End If
            If (Not (ds.Tables("DolgiUcW")) Is Nothing) Then
                MyBase.Tables.Add(New DolgiUcWDataTable(ds.Tables("DolgiUcW")))
            End If
            If (Not (ds.Tables("UcastkiHozW")) Is Nothing) Then
                MyBase.Tables.Add(New UcastkiHozWDataTable(ds.Tables("UcastkiHozW")))
            End If
            If (Not (ds.Tables("TypSm1")) Is Nothing) Then
                MyBase.Tables.Add(New TypSm1DataTable(ds.Tables("TypSm1")))
            End If
            If (Not (ds.Tables("UcastkiHoz")) Is Nothing) Then
                MyBase.Tables.Add(New UcastkiHozDataTable(ds.Tables("UcastkiHoz")))
            End If
            If (Not (ds.Tables("DolgUcStat")) Is Nothing) Then
                MyBase.Tables.Add(New DolgUcStatDataTable(ds.Tables("DolgUcStat")))
            End If
            If (Not (ds.Tables("DolgUcEE1")) Is Nothing) Then
                MyBase.Tables.Add(New DolgUcEE1DataTable(ds.Tables("DolgUcEE1")))
            End If
            If (Not (ds.Tables("DolgiUcW1")) Is Nothing) Then
                MyBase.Tables.Add(New DolgiUcW1DataTable(ds.Tables("DolgiUcW1")))
            End If
            If (Not (ds.Tables("Ucastki")) Is Nothing) Then
                MyBase.Tables.Add(New UcastkiDataTable(ds.Tables("Ucastki")))
            End If
            If (Not (ds.Tables("MonitorBudUc")) Is Nothing) Then
                MyBase.Tables.Add(New MonitorBudUcDataTable(ds.Tables("MonitorBudUc")))
            End If
            If (Not (ds.Tables("MonitorPrihUc")) Is Nothing) Then
                MyBase.Tables.Add(New MonitorPrihUcDataTable(ds.Tables("MonitorPrihUc")))
            End If
            If (Not (ds.Tables("DolgHozPrPer")) Is Nothing) Then
                MyBase.Tables.Add(New DolgHozPrPerDataTable(ds.Tables("DolgHozPrPer")))
            End If
            If (Not (ds.Tables("StatRash")) Is Nothing) Then
                MyBase.Tables.Add(New StatRashDataTable(ds.Tables("StatRash")))
            End If
            If (Not (ds.Tables("DolgiUcEEPot")) Is Nothing) Then
                MyBase.Tables.Add(New DolgiUcEEPotDataTable(ds.Tables("DolgiUcEEPot")))
            End If
            If (Not (ds.Tables("DolgUcDrPer")) Is Nothing) Then
                MyBase.Tables.Add(New DolgUcDrPerDataTable(ds.Tables("DolgUcDrPer")))
            End If
            If (Not (ds.Tables("Hozjain")) Is Nothing) Then
                MyBase.Tables.Add(New HozjainDataTable(ds.Tables("Hozjain")))
            End If
            If (Not (ds.Tables("SumTarif")) Is Nothing) Then
                MyBase.Tables.Add(New SumTarifDataTable(ds.Tables("SumTarif")))
            End If
            If (Not (ds.Tables("Hozjain1")) Is Nothing) Then
                MyBase.Tables.Add(New Hozjain1DataTable(ds.Tables("Hozjain1")))
            End If
            If (Not (ds.Tables("RSc")) Is Nothing) Then
                MyBase.Tables.Add(New RScDataTable(ds.Tables("RSc")))
            End If
            If (Not (ds.Tables("Dannye1")) Is Nothing) Then
                MyBase.Tables.Add(New Dannye1DataTable(ds.Tables("Dannye1")))
            End If
            If (Not (ds.Tables("OperEEUcNI")) Is Nothing) Then
                MyBase.Tables.Add(New OperEEUcNIDataTable(ds.Tables("OperEEUcNI")))
            End If
            If (Not (ds.Tables("OperPotNI")) Is Nothing) Then
                MyBase.Tables.Add(New OperPotNIDataTable(ds.Tables("OperPotNI")))
            End If
            If (Not (ds.Tables("Golos")) Is Nothing) Then
                MyBase.Tables.Add(New GolosDataTable(ds.Tables("Golos")))
            End If
            If (Not (ds.Tables("OtvetGolos")) Is Nothing) Then
                MyBase.Tables.Add(New OtvetGolosDataTable(ds.Tables("OtvetGolos")))
            End If
            If (Not (ds.Tables("OtvetFIO")) Is Nothing) Then
                MyBase.Tables.Add(New OtvetFIODataTable(ds.Tables("OtvetFIO")))
            End If
            If (Not (ds.Tables("VoprosGolos")) Is Nothing) Then
                MyBase.Tables.Add(New VoprosGolosDataTable(ds.Tables("VoprosGolos")))
            End If
            If (Not (ds.Tables("OtvetGolosCName")) Is Nothing) Then
                MyBase.Tables.Add(New OtvetGolosCNameDataTable(ds.Tables("OtvetGolosCName")))
            End If
            If (Not (ds.Tables("OperGUcNI")) Is Nothing) Then
                MyBase.Tables.Add(New OperGUcNIDataTable(ds.Tables("OperGUcNI")))
            End If
            If (Not (ds.Tables("UcastkiGaz")) Is Nothing) Then
                MyBase.Tables.Add(New UcastkiGazDataTable(ds.Tables("UcastkiGaz")))
            End If
            If (Not (ds.Tables("UcetG")) Is Nothing) Then
                MyBase.Tables.Add(New UcetGDataTable(ds.Tables("UcetG")))
            End If
            If (Not (ds.Tables("OperEEUcAllNI")) Is Nothing) Then
                MyBase.Tables.Add(New OperEEUcAllNIDataTable(ds.Tables("OperEEUcAllNI")))
            End If
            If (Not (ds.Tables("DolgUcEEp")) Is Nothing) Then
                MyBase.Tables.Add(New DolgUcEEpDataTable(ds.Tables("DolgUcEEp")))
            End If
            If (Not (ds.Tables("UcetEEKvit")) Is Nothing) Then
                MyBase.Tables.Add(New UcetEEKvitDataTable(ds.Tables("UcetEEKvit")))
            End If
            If (Not (ds.Tables("IdGolNo")) Is Nothing) Then
                MyBase.Tables.Add(New IdGolNoDataTable(ds.Tables("IdGolNo")))
            End If
            If (Not (ds.Tables("OtvetVoprosRep")) Is Nothing) Then
                MyBase.Tables.Add(New OtvetVoprosRepDataTable(ds.Tables("OtvetVoprosRep")))
            End If
            If (Not (ds.Tables("VoprosGolosRep0")) Is Nothing) Then
                MyBase.Tables.Add(New VoprosGolosRep0DataTable(ds.Tables("VoprosGolosRep0")))
            End If
            If (Not (ds.Tables("Hozjain2")) Is Nothing) Then
                MyBase.Tables.Add(New Hozjain2DataTable(ds.Tables("Hozjain2")))
            End If
            If (Not (ds.Tables("NeGolos")) Is Nothing) Then
                MyBase.Tables.Add(New NeGolosDataTable(ds.Tables("NeGolos")))
            End If
            If (Not (ds.Tables("Link")) Is Nothing) Then
                MyBase.Tables.Add(New LinkDataTable(ds.Tables("Link")))
            End If
            If (Not (ds.Tables("QRTable")) Is Nothing) Then
                MyBase.Tables.Add(New QRTableDataTable(ds.Tables("QRTable")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Dannye() As DannyeDataTable
        Get
            Return Me.tableDannye
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Objavy() As ObjavyDataTable
        Get
            Return Me.tableObjavy
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TPeriod() As TPeriodDataTable
        Get
            Return Me.tableTPeriod
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TypSm() As TypSmDataTable
        Get
            Return Me.tableTypSm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BudP() As BudPDataTable
        Get
            Return Me.tableBudP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BudR() As BudRDataTable
        Get
            Return Me.tableBudR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InOutH() As InOutHDataTable
        Get
            Return Me.tableInOutH
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KvitEEDataFu() As KvitEEDataFuDataTable
        Get
            Return Me.tableKvitEEDataFu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MonitorBudUcFu() As MonitorBudUcFuDataTable
        Get
            Return Me.tableMonitorBudUcFu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MonitorBudUcNFu() As MonitorBudUcNFuDataTable
        Get
            Return Me.tableMonitorBudUcNFu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MonitorPrihUcFu() As MonitorPrihUcFuDataTable
        Get
            Return Me.tableMonitorPrihUcFu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MonitorPrihUcNFu() As MonitorPrihUcNFuDataTable
        Get
            Return Me.tableMonitorPrihUcNFu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StatRashFFu() As StatRashFFuDataTable
        Get
            Return Me.tableStatRashFFu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SumBudRashFu() As SumBudRashFuDataTable
        Get
            Return Me.tableSumBudRashFu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SumStatRashFu() As SumStatRashFuDataTable
        Get
            Return Me.tableSumStatRashFu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TariffEEFu() As TariffEEFuDataTable
        Get
            Return Me.tableTariffEEFu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TRashScFu() As TRashScFuDataTable
        Get
            Return Me.tableTRashScFu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UcastkiHozEEFu() As UcastkiHozEEFuDataTable
        Get
            Return Me.tableUcastkiHozEEFu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UcetEEFu() As UcetEEFuDataTable
        Get
            Return Me.tableUcetEEFu
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UcPoHoz() As UcPoHozDataTable
        Get
            Return Me.tableUcPoHoz
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KvitEEFu() As KvitEEFuDataTable
        Get
            Return Me.tableKvitEEFu
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KvitEEFu1() As KvitEEFu1DataTable
        Get
            Return Me.tableKvitEEFu1
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KvitEEFu2() As KvitEEFu2DataTable
        Get
            Return Me.tableKvitEEFu2
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UcetEE() As UcetEEDataTable
        Get
            Return Me.tableUcetEE
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Org() As OrgDataTable
        Get
            Return Me.tableOrg
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PokNeVneseny() As PokNeVnesenyDataTable
        Get
            Return Me.tablePokNeVneseny
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PokNeVnesenyW() As PokNeVnesenyWDataTable
        Get
            Return Me.tablePokNeVnesenyW
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TypTarW() As TypTarWDataTable
        Get
            Return Me.tableTypTarW
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TariffW() As TariffWDataTable
        Get
            Return Me.tableTariffW
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UcetWHoz() As UcetWHozDataTable
        Get
            Return Me.tableUcetWHoz
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UcetW() As UcetWDataTable
        Get
            Return Me.tableUcetW
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TPrihEE() As TPrihEEDataTable
        Get
            Return Me.tableTPrihEE
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TPrihW() As TPrihWDataTable
        Get
            Return Me.tableTPrihW
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UcetEEHoz() As UcetEEHozDataTable
        Get
            Return Me.tableUcetEEHoz
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DolgUcEE() As DolgUcEEDataTable
        Get
            Return Me.tableDolgUcEE
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DolgiUcW() As DolgiUcWDataTable
        Get
            Return Me.tableDolgiUcW
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UcastkiHozW() As UcastkiHozWDataTable
        Get
            Return Me.tableUcastkiHozW
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TypSm1() As TypSm1DataTable
        Get
            Return Me.tableTypSm1
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UcastkiHoz() As UcastkiHozDataTable
        Get
            Return Me.tableUcastkiHoz
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DolgUcStat() As DolgUcStatDataTable
        Get
            Return Me.tableDolgUcStat
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DolgUcEE1() As DolgUcEE1DataTable
        Get
            Return Me.tableDolgUcEE1
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DolgiUcW1() As DolgiUcW1DataTable
        Get
            Return Me.tableDolgiUcW1
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ucastki() As UcastkiDataTable
        Get
            Return Me.tableUcastki
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MonitorBudUc() As MonitorBudUcDataTable
        Get
            Return Me.tableMonitorBudUc
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MonitorPrihUc() As MonitorPrihUcDataTable
        Get
            Return Me.tableMonitorPrihUc
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DolgHozPrPer() As DolgHozPrPerDataTable
        Get
            Return Me.tableDolgHozPrPer
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StatRash() As StatRashDataTable
        Get
            Return Me.tableStatRash
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DolgiUcEEPot() As DolgiUcEEPotDataTable
        Get
            Return Me.tableDolgiUcEEPot
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DolgUcDrPer() As DolgUcDrPerDataTable
        Get
            Return Me.tableDolgUcDrPer
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Hozjain() As HozjainDataTable
        Get
            Return Me.tableHozjain
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SumTarif() As SumTarifDataTable
        Get
            Return Me.tableSumTarif
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Hozjain1() As Hozjain1DataTable
        Get
            Return Me.tableHozjain1
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RSc() As RScDataTable
        Get
            Return Me.tableRSc
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Dannye1() As Dannye1DataTable
        Get
            Return Me.tableDannye1
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OperEEUcNI() As OperEEUcNIDataTable
        Get
            Return Me.tableOperEEUcNI
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OperPotNI() As OperPotNIDataTable
        Get
            Return Me.tableOperPotNI
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Golos() As GolosDataTable
        Get
            Return Me.tableGolos
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OtvetGolos() As OtvetGolosDataTable
        Get
            Return Me.tableOtvetGolos
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OtvetFIO() As OtvetFIODataTable
        Get
            Return Me.tableOtvetFIO
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VoprosGolos() As VoprosGolosDataTable
        Get
            Return Me.tableVoprosGolos
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OtvetGolosCName() As OtvetGolosCNameDataTable
        Get
            Return Me.tableOtvetGolosCName
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OperGUcNI() As OperGUcNIDataTable
        Get
            Return Me.tableOperGUcNI
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UcastkiGaz() As UcastkiGazDataTable
        Get
            Return Me.tableUcastkiGaz
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UcetG() As UcetGDataTable
        Get
            Return Me.tableUcetG
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OperEEUcAllNI() As OperEEUcAllNIDataTable
        Get
            Return Me.tableOperEEUcAllNI
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DolgUcEEp() As DolgUcEEpDataTable
        Get
            Return Me.tableDolgUcEEp
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UcetEEKvit() As UcetEEKvitDataTable
        Get
            Return Me.tableUcetEEKvit
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IdGolNo() As IdGolNoDataTable
        Get
            Return Me.tableIdGolNo
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OtvetVoprosRep() As OtvetVoprosRepDataTable
        Get
            Return Me.tableOtvetVoprosRep
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VoprosGolosRep0() As VoprosGolosRep0DataTable
        Get
            Return Me.tableVoprosGolosRep0
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Hozjain2() As Hozjain2DataTable
        Get
            Return Me.tableHozjain2
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NeGolos() As NeGolosDataTable
        Get
            Return Me.tableNeGolos
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Link() As LinkDataTable
        Get
            Return Me.tableLink
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QRTable() As QRTableDataTable
        Get
            Return Me.tableQRTable
        End Get
    End Property
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As SYTEVODataSet = CType(MyBase.Clone,SYTEVODataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
End Class
