Option Strict Off
Option Explicit On

Partial Public Class SYTEVODataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
